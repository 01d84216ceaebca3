Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds740_355
    Inherits DataSetBase

    Partial Public Class _740_355Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each Int64 amount comes as a pair of properties. The parameterless one reads and writes
        ''' the column. The overload taking a Boolean is read-only and reads the same column.
        ''' </summary>
        Public Property F25_Art105_c1() As Int64
            Get
                ' The base getter receives the column's current value and the column name. False
                ' is the bolNegative argument, so this is the unflagged reading of the column.
                Return MyBase.GetFieldlong(MyBase.Item(dt740_355.F25_Art105_c1Column), dt740_355.F25_Art105_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' SetField receives the current value, the new value and the column name. The
                ' Boolean overload has no setter, so every write to this column goes through here
                ' and carries no sign flag.
                MyBase.SetField(MyBase.Item(dt740_355.F25_Art105_c1Column), value, dt740_355.F25_Art105_c1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' F25_Art105_c1 and F25_Art105_c1(True) resolve to the same column. The only difference
        ''' between them is the Boolean handed to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property F25_Art105_c1(ByVal bolNegative As Boolean) As Int64
            Get
                ' bolNegative is passed through unchanged. Calling this with False gives the same
                ' result as the parameterless getter above.
                Return MyBase.GetFieldlong(MyBase.Item(dt740_355.F25_Art105_c1Column), dt740_355.F25_Art105_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F25_Art106_c2 repeats the F25_Art105_c1 layout with its own column. Each dt740_355
        ''' reference in the getter, the setter and the overload names F25_Art106_c2Column, so a
        ''' block copied from here for another field needs all six references renamed.
        ''' </summary>
        Public Property F25_Art106_c2() As Int64
            Get
                ' MyBase binds both Item and GetFieldlong to the inherited members. A member of
                ' the same name declared in this partial class would therefore not change what
                ' this getter does.
                Return MyBase.GetFieldlong(MyBase.Item(dt740_355.F25_Art106_c2Column), dt740_355.F25_Art106_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The setter accepts only Int64. A caller holding a Decimal or Double must convert
                ' first, and a value outside the Int64 range fails in that conversion before
                ' SetField is reached.
                MyBase.SetField(MyBase.Item(dt740_355.F25_Art106_c2Column), value, dt740_355.F25_Art106_c2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Visual Basic picks this overload when one Boolean argument is supplied.
        ''' F25_Art106_c2(True) calls it, while F25_Art106_c2 with no arguments, or with empty
        ''' parentheses, calls the read-write property above.
        ''' </summary>
        Public ReadOnly Property F25_Art106_c2(ByVal bolNegative As Boolean) As Int64
            Get
                ' This property has no Set block, so an assignment such as F25_Art106_c2(True) = 5
                ' is rejected at compile time. Writes must use the parameterless form.
                Return MyBase.GetFieldlong(MyBase.Item(dt740_355.F25_Art106_c2Column), dt740_355.F25_Art106_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The total follows the same get and set pattern as the other amounts. Nothing in this row
        ''' computes it from F25_Art105_c1 or F25_Art106_c2, so it is stored and read as an
        ''' independent column.
        ''' </summary>
        Public Property F25_AccSvalTOT() As Int64
            Get
                ' This getter and F25_AccSvalTOT(False) pass identical arguments to GetFieldlong,
                ' so they return the same result for the same row state.
                Return MyBase.GetFieldlong(MyBase.Item(dt740_355.F25_AccSvalTOTColumn), dt740_355.F25_AccSvalTOTColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Assigning the total writes this column alone. The F25_Art105_c1 and
                ' F25_Art106_c2 columns keep whatever values they held before.
                MyBase.SetField(MyBase.Item(dt740_355.F25_AccSvalTOTColumn), value, dt740_355.F25_AccSvalTOTColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' As with the parts, the flagged overload of the total reads the same cell that the setter
        ''' above writes.
        ''' </summary>
        Public ReadOnly Property F25_AccSvalTOT(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_355.F25_AccSvalTOTColumn), dt740_355.F25_AccSvalTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F27_SpEccQuotaDed has no part or total companion in this row. Its value is read and
        ''' written through this pair of properties like any standalone amount.
        ''' </summary>
        Public Property F27_SpEccQuotaDed() As Int64
            Get
                ' A cell that holds no value is still handed to GetFieldlong. How such a cell
                ' becomes an Int64 is decided there, not in this getter.
                Return MyBase.GetFieldlong(MyBase.Item(dt740_355.F27_SpEccQuotaDedColumn), dt740_355.F27_SpEccQuotaDedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The setter does no comparison with the current value of its own. Assigning the
                ' same number twice makes two SetField calls with identical arguments.
                MyBase.SetField(MyBase.Item(dt740_355.F27_SpEccQuotaDedColumn), value, dt740_355.F27_SpEccQuotaDedColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F27_SpEccQuotaDed(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_355.F27_SpEccQuotaDedColumn), dt740_355.F27_SpEccQuotaDedColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F28_DiffCambiAum is the last single amount. The F31 properties that follow come as code
        ''' and value entries instead.
        ''' </summary>
        Public Property F28_DiffCambiAum() As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_355.F28_DiffCambiAumColumn), dt740_355.F28_DiffCambiAumColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Only F28_DiffCambiAumColumn is touched. No other amount in this row is adjusted
                ' when this one changes.
                MyBase.SetField(MyBase.Item(dt740_355.F28_DiffCambiAumColumn), value, dt740_355.F28_DiffCambiAumColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F28_DiffCambiAum(ByVal bolNegative As Boolean) As Int64
            Get
                ' With no write in between, reading F28_DiffCambiAum(False) right after
                ' F28_DiffCambiAum gives the same number both times.
                Return MyBase.GetFieldlong(MyBase.Item(dt740_355.F28_DiffCambiAumColumn), dt740_355.F28_DiffCambiAumColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Code columns are String and read through GetFieldString. They have no bolNegative
        ''' overload, because only the Int64 amounts take the flag.
        ''' </summary>
        Public Property F31_VarAumCod01() As String
            Get
                ' GetFieldString takes the cell and the column name but no Boolean, unlike
                ' GetFieldlong, so a code is read the same way on every call.
                Return MyBase.GetFieldString(MyBase.Item(dt740_355.F31_VarAumCod01Column), dt740_355.F31_VarAumCod01Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The same SetField name receives a String here and an Int64 in the amount
                ' setters. What differs between the two kinds of column is the value type passed,
                ' not a flag.
                MyBase.SetField(MyBase.Item(dt740_355.F31_VarAumCod01Column), value, dt740_355.F31_VarAumCod01Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The value column shares its suffix with the code column above. Nothing in these
        ''' accessors ties the two together, so a caller recording one entry has to set both.
        ''' </summary>
        Public Property F31_VarAumVal01() As Int64
            Get
                ' Although it belongs to an entry, the value column is read exactly like the
                ' single amounts, with False as the flag argument.
                Return MyBase.GetFieldlong(MyBase.Item(dt740_355.F31_VarAumVal01Column), dt740_355.F31_VarAumVal01Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Assigning Val01 leaves Cod01 untouched. For example, setting F31_VarAumVal01 to
                ' 250 on a row whose code has not been assigned gives an amount with nothing set
                ' in the code column beside it.
                MyBase.SetField(MyBase.Item(dt740_355.F31_VarAumVal01Column), value, dt740_355.F31_VarAumVal01Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This reads the same column as F31_VarAumVal01(). Pass True only where the caller wants
        ''' GetFieldlong's flagged reading of the stored amount.
        ''' </summary>
        Public ReadOnly Property F31_VarAumVal01(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_355.F31_VarAumVal01Column), dt740_355.F31_VarAumVal01Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The suffixes run 01, 03, 04, 05, 06, 07, 09, 10, 13, 15, 17. Code that builds these
        ''' property or column names from a counter must use exactly these suffixes rather than a
        ''' continuous range.
        ''' </summary>
        Public Property F31_VarAumCod03() As String
            Get
                ' Neither the code setter nor the value setter reads the other column. A caller
                ' may therefore assign Cod03 and Val03 in either order and end up with the same
                ' stored pair.
                Return MyBase.GetFieldString(MyBase.Item(dt740_355.F31_VarAumCod03Column), dt740_355.F31_VarAumCod03Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dt740_355.F31_VarAumCod03Column), value, dt740_355.F31_VarAumCod03Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Val03 is independent of Val01. No property here sums the VarAum values into a total.
        ''' </summary>
        Public Property F31_VarAumVal03() As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_355.F31_VarAumVal03Column), dt740_355.F31_VarAumVal03Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(MyBase.Item(dt740_355.F31_VarAumVal03Column), value, dt740_355.F31_VarAumVal03Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flagged read of entry 03 uses F31_VarAumVal03Column, the same cell the setter above
        ''' writes.
        ''' </summary>
        Public ReadOnly Property F31_VarAumVal03(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_355.F31_VarAumVal03Column), dt740_355.F31_VarAumVal03Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Entry 04 follows the same three-part layout: a String code property, an Int64 value
        ''' property, and a read-only flagged reading of the value.
        ''' </summary>
        Public Property F31_VarAumCod04() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_355.F31_VarAumCod04Column), dt740_355.F31_VarAumCod04Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dt740_355.F31_VarAumCod04Column), value, dt740_355.F31_VarAumCod04Column.ColumnName)
            End Set
        End Property
        Public Property F31_VarAumVal04() As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_355.F31_VarAumVal04Column), dt740_355.F31_VarAumVal04Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Writing Val04 changes only that cell. The code of entry 04 and the values of the
                ' neighbouring entries are left as they were.
                MyBase.SetField(MyBase.Item(dt740_355.F31_VarAumVal04Column), value, dt740_355.F31_VarAumVal04Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F31_VarAumVal04(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_355.F31_VarAumVal04Column), dt740_355.F31_VarAumVal04Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each code getter passes its own column twice, as the Item index and as the ColumnName.
        ''' If the two were changed apart, the getter would read one column while naming another.
        ''' </summary>
        Public Property F31_VarAumCod05() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_355.F31_VarAumCod05Column), dt740_355.F31_VarAumCod05Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dt740_355.F31_VarAumCod05Column), value, dt740_355.F31_VarAumCod05Column.ColumnName)
            End Set
        End Property
        Public Property F31_VarAumVal05() As Int64
            Get
                ' With no write in between, F31_VarAumVal05 and F31_VarAumVal05(False) return the
                ' same number.
                Return MyBase.GetFieldlong(MyBase.Item(dt740_355.F31_VarAumVal05Column), dt740_355.F31_VarAumVal05Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(MyBase.Item(dt740_355.F31_VarAumVal05Column), value, dt740_355.F31_VarAumVal05Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F31_VarAumVal05(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_355.F31_VarAumVal05Column), dt740_355.F31_VarAumVal05Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' A reader that loops over entries treats each suffix as a code and value pair. For 06
        ''' these are F31_VarAumCod06 and F31_VarAumVal06, bound to the columns of the same names.
        ''' </summary>
        Public Property F31_VarAumCod06() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_355.F31_VarAumCod06Column), dt740_355.F31_VarAumCod06Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dt740_355.F31_VarAumCod06Column), value, dt740_355.F31_VarAumCod06Column.ColumnName)
            End Set
        End Property
        Public Property F31_VarAumVal06() As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_355.F31_VarAumVal06Column), dt740_355.F31_VarAumVal06Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(MyBase.Item(dt740_355.F31_VarAumVal06Column), value, dt740_355.F31_VarAumVal06Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F31_VarAumVal06(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_355.F31_VarAumVal06Column), dt740_355.F31_VarAumVal06Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Entry 07 repeats the pattern unchanged. Its code and value go to F31_VarAumCod07Column
        ''' and F31_VarAumVal07Column.
        ''' </summary>
        Public Property F31_VarAumCod07() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_355.F31_VarAumCod07Column), dt740_355.F31_VarAumCod07Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dt740_355.F31_VarAumCod07Column), value, dt740_355.F31_VarAumCod07Column.ColumnName)
            End Set
        End Property
        Public Property F31_VarAumVal07() As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_355.F31_VarAumVal07Column), dt740_355.F31_VarAumVal07Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(MyBase.Item(dt740_355.F31_VarAumVal07Column), value, dt740_355.F31_VarAumVal07Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F31_VarAumVal07(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_355.F31_VarAumVal07Column), dt740_355.F31_VarAumVal07Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Every column in this row, including F31_VarAumCod09Column, is reached through the same
        ''' dt740_355 table reference.
        ''' </summary>
        Public Property F31_VarAumCod09() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_355.F31_VarAumCod09Column), dt740_355.F31_VarAumCod09Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dt740_355.F31_VarAumCod09Column), value, dt740_355.F31_VarAumCod09Column.ColumnName)
            End Set
        End Property
        Public Property F31_VarAumVal09() As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_355.F31_VarAumVal09Column), dt740_355.F31_VarAumVal09Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(MyBase.Item(dt740_355.F31_VarAumVal09Column), value, dt740_355.F31_VarAumVal09Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F31_VarAumVal09(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_355.F31_VarAumVal09Column), dt740_355.F31_VarAumVal09Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Suffix 10 has two digits, and the single-digit suffixes carry a leading zero. Names
        ''' built from an index therefore need two-digit formatting: for example, 3 becomes 03 and
        ''' gives F31_VarAumCod03.
        ''' </summary>
        Public Property F31_VarAumCod10() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_355.F31_VarAumCod10Column), dt740_355.F31_VarAumCod10Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dt740_355.F31_VarAumCod10Column), value, dt740_355.F31_VarAumCod10Column.ColumnName)
            End Set
        End Property
        Public Property F31_VarAumVal10() As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_355.F31_VarAumVal10Column), dt740_355.F31_VarAumVal10Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(MyBase.Item(dt740_355.F31_VarAumVal10Column), value, dt740_355.F31_VarAumVal10Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F31_VarAumVal10(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_355.F31_VarAumVal10Column), dt740_355.F31_VarAumVal10Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Entry 13 is written the same way as the others. Its code and value columns are set
        ''' through two separate assignments.
        ''' </summary>
        Public Property F31_VarAumCod13() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_355.F31_VarAumCod13Column), dt740_355.F31_VarAumCod13Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dt740_355.F31_VarAumCod13Column), value, dt740_355.F31_VarAumCod13Column.ColumnName)
            End Set
        End Property
        Public Property F31_VarAumVal13() As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_355.F31_VarAumVal13Column), dt740_355.F31_VarAumVal13Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(MyBase.Item(dt740_355.F31_VarAumVal13Column), value, dt740_355.F31_VarAumVal13Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F31_VarAumVal13(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_355.F31_VarAumVal13Column), dt740_355.F31_VarAumVal13Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' As with every entry, assigning Cod15 leaves Val15 unchanged, and the reverse holds as
        ''' well.
        ''' </summary>
        Public Property F31_VarAumCod15() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_355.F31_VarAumCod15Column), dt740_355.F31_VarAumCod15Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(dt740_355.F31_VarAumCod15Column), value, dt740_355.F31_VarAumCod15Column.ColumnName)
            End Set
        End Property
        Public Property F31_VarAumVal15() As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_355.F31_VarAumVal15Column), dt740_355.F31_VarAumVal15Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(MyBase.Item(dt740_355.F31_VarAumVal15Column), value, dt740_355.F31_VarAumVal15Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flagged reading of Val15 goes through the same GetFieldlong call as every amount,
        ''' with bolNegative passed through unchanged.
        ''' </summary>
        Public ReadOnly Property F31_VarAumVal15(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_355.F31_VarAumVal15Column), dt740_355.F31_VarAumVal15Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Suffix 17 is the last one in the sequence. Like every code property, its setter passes
        ''' the string to SetField together with the column name.
        ''' </summary>
        Public Property F31_VarAumCod17() As String
            Get
                ' The getter returns whatever GetFieldString produces for the cell. The row offers
                ' no flagged or alternative reading of this code.
                Return MyBase.GetFieldString(MyBase.Item(dt740_355.F31_VarAumCod17Column), dt740_355.F31_VarAumCod17Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter passes the string to SetField as given. No trimming, length check or
                ' format rule for codes is applied in this property.
                MyBase.SetField(MyBase.Item(dt740_355.F31_VarAumCod17Column), value, dt740_355.F31_VarAumCod17Column.ColumnName)
            End Set
        End Property
    End Class

End Class
