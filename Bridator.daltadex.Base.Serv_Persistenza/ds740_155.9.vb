' Typed decimal accessors for one row type of the ds740_155 data set, each reaching its column
' through the matching dt740_155 column object. Reads go through the inherited GetFieldDec helper,
' which gets the stored field, the column name and a Boolean flag. Writes go through SetField with
' the value and the column name. Most columns come as a pair of properties with the same name: a
' read/write one that fixes the flag at False, and a read-only overload that lets the caller
' choose it. With Option Strict Off, a caller can assign another numeric type to a setter and VB
' converts it implicitly, so a narrowing conversion that does not fit fails only at run time.
Option Strict Off
Option Explicit On

Imports System


Partial Public Class ds740_155
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_155Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Read-only overload whose flag goes unchanged to GetFieldDec, so any effect of
        ''' bolNegative on the result comes from that helper alone. Passing False makes the same
        ''' call that the parameterless getters in this class make.
        ''' </summary>
        Public ReadOnly Property C_Cos11_10(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The row's default indexer, given the column object, supplies the stored field.
                ' The column's ColumnName is sent separately, so both arguments must come from the
                ' same column.
                Return GetFieldDec(Me(dt740_155.C_Cos11_10Column), dt740_155.C_Cos11_10Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read/write accessor whose getter hard-codes the flag as False. VB binds C_Spe11_10 with
        ''' no argument to this property and C_Spe11_10(x) to the read-only overload below, so only
        ''' the overload can request the other flag value.
        ''' </summary>
        Public Property C_Spe11_10() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Spe11_10Column), dt740_155.C_Spe11_10Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' Writes go through SetField rather than straight to the indexer. Whatever
                ' SetField does with the value and the column name is therefore shared by every
                ' setter in this class.
                SetField(Me(dt740_155.C_Spe11_10Column), value, dt740_155.C_Spe11_10Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The read-only partner of C_Spe11_10 reads the same column and differs only in letting
        ''' the caller supply the flag. Assigning through this overload will not compile, because it
        ''' has no setter.
        ''' </summary>
        Public ReadOnly Property C_Spe11_10(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Spe11_10Column), dt740_155.C_Spe11_10Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Ded accessors of the 11_10 group repeat the pair layout. The getter and setter must
        ''' name the same column object, or a value written here would be read back from a different
        ''' field.
        ''' </summary>
        Public Property C_Ded11_10() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Ded11_10Column), dt740_155.C_Ded11_10Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt740_155.C_Ded11_10Column), value, dt740_155.C_Ded11_10Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passing True or False here changes only what GetFieldDec returns. The stored Ded11_10
        ''' value is never modified by a read.
        ''' </summary>
        Public ReadOnly Property C_Ded11_10(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Ded11_10Column), dt740_155.C_Ded11_10Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Res accessor closes the 11_10 group, whose members run in the order Cos, Spe, Ded,
        ''' Res. The later groups keep that order.
        ''' </summary>
        Public Property C_Res11_10() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Res11_10Column), dt740_155.C_Res11_10Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt740_155.C_Res11_10Column), value, dt740_155.C_Res11_10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Res11_10(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Res11_10Column), dt740_155.C_Res11_10Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The 15_10 group starts here with the same four prefixes. A new column added to this
        ''' class should copy both members of the pair and take the column object and its ColumnName
        ''' from that same column.
        ''' </summary>
        Public Property C_Cos15_10() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Cos15_10Column), dt740_155.C_Cos15_10Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt740_155.C_Cos15_10Column), value, dt740_155.C_Cos15_10Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Apart from the column it names, this overload is identical to the other read-only
        ''' overloads. Its result for a given flag follows entirely from GetFieldDec applied to the
        ''' Cos15_10 field.
        ''' </summary>
        Public ReadOnly Property C_Cos15_10(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Cos15_10Column), dt740_155.C_Cos15_10Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Spe15_10() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Spe15_10Column), dt740_155.C_Spe15_10Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt740_155.C_Spe15_10Column), value, dt740_155.C_Spe15_10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Spe15_10(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Spe15_10Column), dt740_155.C_Spe15_10Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter passes False, so reading C_Ded15_10 equals calling C_Ded15_10(False).
        ''' </summary>
        Public Property C_Ded15_10() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Ded15_10Column), dt740_155.C_Ded15_10Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt740_155.C_Ded15_10Column), value, dt740_155.C_Ded15_10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Ded15_10(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Ded15_10Column), dt740_155.C_Ded15_10Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Res member of the 15_10 group writes through SetField like the others. The row gains
        ''' no local copy of the value.
        ''' </summary>
        Public Property C_Res15_10() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Res15_10Column), dt740_155.C_Res15_10Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt740_155.C_Res15_10Column), value, dt740_155.C_Res15_10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Res15_10(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Res15_10Column), dt740_155.C_Res15_10Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The 25_10 group begins, again in Cos, Spe, Ded, Res order. Group suffixes are not sorted
        ''' numerically in this class, since 5_11 comes after 25_10.
        ''' </summary>
        Public Property C_Cos25_10() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Cos25_10Column), dt740_155.C_Cos25_10Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt740_155.C_Cos25_10Column), value, dt740_155.C_Cos25_10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Cos25_10(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Cos25_10Column), dt740_155.C_Cos25_10Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Spe25_10() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Spe25_10Column), dt740_155.C_Spe25_10Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt740_155.C_Spe25_10Column), value, dt740_155.C_Spe25_10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Spe25_10(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Spe25_10Column), dt740_155.C_Spe25_10Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A write to C_Ded25_10 goes only to its own column. No other accessor here reads or
        ''' recalculates from it, so any totals built from these fields are computed elsewhere.
        ''' </summary>
        Public Property C_Ded25_10() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Ded25_10Column), dt740_155.C_Ded25_10Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt740_155.C_Ded25_10Column), value, dt740_155.C_Ded25_10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Ded25_10(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Ded25_10Column), dt740_155.C_Ded25_10Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Res25_10() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Res25_10Column), dt740_155.C_Res25_10Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt740_155.C_Res25_10Column), value, dt740_155.C_Res25_10Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag is a plain Boolean passed on every call rather than stored on the row. Two
        ''' reads with different flags can therefore return different results from the same stored
        ''' value.
        ''' </summary>
        Public ReadOnly Property C_Res25_10(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Res25_10Column), dt740_155.C_Res25_10Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The first group with the _11 suffix uses the same four prefixes and the same
        ''' paired-property layout as the _10 groups.
        ''' </summary>
        Public Property C_Cos5_11() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Cos5_11Column), dt740_155.C_Cos5_11Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt740_155.C_Cos5_11Column), value, dt740_155.C_Cos5_11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Cos5_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Cos5_11Column), dt740_155.C_Cos5_11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Spe5_11() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Spe5_11Column), dt740_155.C_Spe5_11Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt740_155.C_Spe5_11Column), value, dt740_155.C_Spe5_11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Spe5_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Spe5_11Column), dt740_155.C_Spe5_11Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Ded5_11 setter hands the Decimal to SetField unchanged. Any rounding or scale rules
        ''' belong to that helper or to the column definition, not to this property.
        ''' </summary>
        Public Property C_Ded5_11() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Ded5_11Column), dt740_155.C_Ded5_11Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt740_155.C_Ded5_11Column), value, dt740_155.C_Ded5_11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Ded5_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Ded5_11Column), dt740_155.C_Ded5_11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Res5_11() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Res5_11Column), dt740_155.C_Res5_11Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt740_155.C_Res5_11Column), value, dt740_155.C_Res5_11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Res5_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Res5_11Column), dt740_155.C_Res5_11Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The 11_11 group starts here. Its column objects are distinct from the 11_10 ones, so the
        ''' two groups hold independent values even though their prefixes match.
        ''' </summary>
        Public Property C_Cos11_11() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Cos11_11Column), dt740_155.C_Cos11_11Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt740_155.C_Cos11_11Column), value, dt740_155.C_Cos11_11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Cos11_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Cos11_11Column), dt740_155.C_Cos11_11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Spe11_11() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Spe11_11Column), dt740_155.C_Spe11_11Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt740_155.C_Spe11_11Column), value, dt740_155.C_Spe11_11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Spe11_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Spe11_11Column), dt740_155.C_Spe11_11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Ded11_11() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Ded11_11Column), dt740_155.C_Ded11_11Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt740_155.C_Ded11_11Column), value, dt740_155.C_Ded11_11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Ded11_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Ded11_11Column), dt740_155.C_Ded11_11Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' As everywhere in this class, the parameterless form is the only one with a setter. To
        ''' change the value, callers must use C_Res11_11 without an argument.
        ''' </summary>
        Public Property C_Res11_11() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Res11_11Column), dt740_155.C_Res11_11Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt740_155.C_Res11_11Column), value, dt740_155.C_Res11_11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Res11_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Res11_11Column), dt740_155.C_Res11_11Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The 15_11 group starts here. Its Cos, Spe and Ded pairs are the last accessors in this
        ''' part of the row class.
        ''' </summary>
        Public Property C_Cos15_11() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Cos15_11Column), dt740_155.C_Cos15_11Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt740_155.C_Cos15_11Column), value, dt740_155.C_Cos15_11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Cos15_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Cos15_11Column), dt740_155.C_Cos15_11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Spe15_11() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Spe15_11Column), dt740_155.C_Spe15_11Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dt740_155.C_Spe15_11Column), value, dt740_155.C_Spe15_11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Spe15_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Spe15_11Column), dt740_155.C_Spe15_11Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The read/write Ded15_11 accessor follows the same getter pattern with the flag fixed at
        ''' False. Its setter writes through SetField like every other setter here.
        ''' </summary>
        Public Property C_Ded15_11() As Decimal
            Get
                Return GetFieldDec(Me(dt740_155.C_Ded15_11Column), dt740_155.C_Ded15_11Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The same column object serves both the indexer and the name here, keeping the
                ' written field and the reported name in step with the getter above.
                SetField(Me(dt740_155.C_Ded15_11Column), value, dt740_155.C_Ded15_11Column.ColumnName)
            End Set
        End Property

    End Class

End Class
