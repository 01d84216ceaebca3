' Gives each row of the ds740_110 data set typed Long access to paired numeric columns of its
' dt740_110 table, named NumCapi and NumCapiN followed by a number. Every accessor follows the
' same path. It fetches the column object from dt740_110 and reads the row's stored field through
' the DataRow indexer. It then hands that raw Object and the column's name to GetFieldlong, or to
' SetField when writing. Most columns are exposed twice under one name: a read/write property that
' passes False as the flag, and a read-only overload whose Boolean argument reaches GetFieldlong
' unchanged.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data.SqlClient
Imports Bridator.Framework.Base.Serv_DefBase.Constants

Partial Public Class ds740_110
    Inherits DataSetBase

    Partial Public Class _740_110Row
        Inherits DataRowBase

        ''' <summary>
        ''' The Boolean parameter is passed on as given, so whatever bolNegative changes about the
        ''' returned Long is decided inside GetFieldlong. Being ReadOnly, this form can't be the
        ''' target of an assignment.
        ''' </summary>
        Public ReadOnly Property NumCapi34(bolNegative As Boolean) As Long
            Get
                ' Me.Item with a DataColumn returns the field's current value as Object, or
                ' DBNull.Value when the field is empty. It throws when the row has been deleted,
                ' so reading any of these properties on a deleted row fails before GetFieldlong is
                ' reached.
                Return Me.GetFieldlong(Me.Item(Me.dt740_110.NumCapi34Column), Me.dt740_110.NumCapi34Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Visual Basic lets the parameterless property and the Boolean overload share one name and
        ''' picks between them by argument list. row.NumCapiN34 reads with the flag False,
        ''' row.NumCapiN34(True) reads with it True, and only the parameterless form accepts an
        ''' assignment.
        ''' </summary>
        Public Property NumCapiN34 As Long
            Get
                ' Because the flag is fixed at False, this getter returns exactly what the
                ' overload below returns for bolNegative = False. If either one is edited, both
                ' call sites must go on naming the same column.
                Return Me.GetFieldlong(Me.Item(Me.dt740_110.NumCapiN34Column), Me.dt740_110.NumCapiN34Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' SetField receives the field's current stored value first, then the new Long,
                ' then the column name. The setter never assigns Me.Item directly, so whether and
                ' how the row changes depends on what SetField does with those three arguments.
                Me.SetField(Me.Item(Me.dt740_110.NumCapiN34Column), value, Me.dt740_110.NumCapiN34Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flagged form serves only for reading. A caller who wants to write NumCapiN34 must
        ''' use the parameterless property above, which has the Set accessor.
        ''' </summary>
        Public ReadOnly Property NumCapiN34(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_110.NumCapiN34Column), Me.dt740_110.NumCapiN34Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Members run in the order 34, N34, 12, N12, 35, N35, 13, N13 and so on. They alternate a
        ''' number from 34 to 39 with one from 12 to 17, and each column is followed by its N
        ''' partner.
        ''' </summary>
        Public Property NumCapi12 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_110.NumCapi12Column), Me.dt740_110.NumCapi12Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me.Item(Me.dt740_110.NumCapi12Column), value, Me.dt740_110.NumCapi12Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapi12(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_110.NumCapi12Column), Me.dt740_110.NumCapi12Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each accessor names its column twice, once for Me.Item and once for ColumnName. Both
        ''' must refer to NumCapiN12Column, or GetFieldlong would receive one column's value
        ''' labelled with another column's name.
        ''' </summary>
        Public Property NumCapiN12 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_110.NumCapiN12Column), Me.dt740_110.NumCapiN12Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me.Item(Me.dt740_110.NumCapiN12Column), value, Me.dt740_110.NumCapiN12Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapiN12(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_110.NumCapiN12Column), Me.dt740_110.NumCapiN12Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The column is fetched from dt740_110 on every call and nothing is cached in the row
        ''' class. Each read or write therefore sees the field as it is at that moment, including
        ''' edits made through other members.
        ''' </summary>
        Public Property NumCapi35 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_110.NumCapi35Column), Me.dt740_110.NumCapi35Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me.Item(Me.dt740_110.NumCapi35Column), value, Me.dt740_110.NumCapi35Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapi35(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_110.NumCapi35Column), Me.dt740_110.NumCapi35Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumCapiN35 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_110.NumCapiN35Column), Me.dt740_110.NumCapiN35Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me.Item(Me.dt740_110.NumCapiN35Column), value, Me.dt740_110.NumCapiN35Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapiN35(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_110.NumCapiN35Column), Me.dt740_110.NumCapiN35Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Worked case: once the field holds 5, row.NumCapi13 passes that stored value and False to
        ''' GetFieldlong, and row.NumCapi13(True) passes the same value with True. Any difference
        ''' between the two results comes only from the flag.
        ''' </summary>
        Public Property NumCapi13 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_110.NumCapi13Column), Me.dt740_110.NumCapi13Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me.Item(Me.dt740_110.NumCapi13Column), value, Me.dt740_110.NumCapi13Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapi13(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_110.NumCapi13Column), Me.dt740_110.NumCapi13Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumCapiN13 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_110.NumCapiN13Column), Me.dt740_110.NumCapiN13Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' Only a Long can be passed in. VB widens Integer, Short and Byte arguments
                ' implicitly, but a Double or Decimal needs Option Strict Off or an explicit
                ' conversion before it reaches SetField.
                Me.SetField(Me.Item(Me.dt740_110.NumCapiN13Column), value, Me.dt740_110.NumCapiN13Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapiN13(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_110.NumCapiN13Column), Me.dt740_110.NumCapiN13Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The 36 column and its N partner are read and written exactly like the pairs above.
        ''' Conversion behaviour for any column lives in GetFieldlong and SetField, which every
        ''' accessor here shares.
        ''' </summary>
        Public Property NumCapi36 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_110.NumCapi36Column), Me.dt740_110.NumCapi36Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me.Item(Me.dt740_110.NumCapi36Column), value, Me.dt740_110.NumCapi36Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapi36(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_110.NumCapi36Column), Me.dt740_110.NumCapi36Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumCapiN36 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_110.NumCapiN36Column), Me.dt740_110.NumCapiN36Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me.Item(Me.dt740_110.NumCapiN36Column), value, Me.dt740_110.NumCapiN36Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapiN36(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_110.NumCapiN36Column), Me.dt740_110.NumCapiN36Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumCapi14 As Long
            Get
                ' The result is a plain Long, so whatever GetFieldlong produces for an empty field
                ' is what callers see. Through this property they can't tell an empty field from
                ' one that holds that same number.
                Return Me.GetFieldlong(Me.Item(Me.dt740_110.NumCapi14Column), Me.dt740_110.NumCapi14Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me.Item(Me.dt740_110.NumCapi14Column), value, Me.dt740_110.NumCapi14Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapi14(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_110.NumCapi14Column), Me.dt740_110.NumCapi14Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumCapiN14 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_110.NumCapiN14Column), Me.dt740_110.NumCapiN14Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me.Item(Me.dt740_110.NumCapiN14Column), value, Me.dt740_110.NumCapiN14Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapiN14(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_110.NumCapiN14Column), Me.dt740_110.NumCapiN14Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The flag travels from bolNegative through the property unchanged. The property itself
        ''' applies no sign, clamp or range check to the value GetFieldlong returns.
        ''' </summary>
        Public Property NumCapi37 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_110.NumCapi37Column), Me.dt740_110.NumCapi37Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me.Item(Me.dt740_110.NumCapi37Column), value, Me.dt740_110.NumCapi37Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapi37(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_110.NumCapi37Column), Me.dt740_110.NumCapi37Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumCapiN37 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_110.NumCapiN37Column), Me.dt740_110.NumCapiN37Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me.Item(Me.dt740_110.NumCapiN37Column), value, Me.dt740_110.NumCapiN37Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapiN37(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_110.NumCapiN37Column), Me.dt740_110.NumCapiN37Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumCapi15 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_110.NumCapi15Column), Me.dt740_110.NumCapi15Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' Setters do no range check of their own. Any Long, including negative values and
                ' Long.MinValue, is handed to SetField as given.
                Me.SetField(Me.Item(Me.dt740_110.NumCapi15Column), value, Me.dt740_110.NumCapi15Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapi15(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_110.NumCapi15Column), Me.dt740_110.NumCapi15Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumCapiN15 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_110.NumCapiN15Column), Me.dt740_110.NumCapiN15Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me.Item(Me.dt740_110.NumCapiN15Column), value, Me.dt740_110.NumCapiN15Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapiN15(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_110.NumCapiN15Column), Me.dt740_110.NumCapiN15Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumCapi38 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_110.NumCapi38Column), Me.dt740_110.NumCapi38Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me.Item(Me.dt740_110.NumCapi38Column), value, Me.dt740_110.NumCapi38Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapi38(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_110.NumCapi38Column), Me.dt740_110.NumCapi38Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumCapiN38 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_110.NumCapiN38Column), Me.dt740_110.NumCapiN38Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me.Item(Me.dt740_110.NumCapiN38Column), value, Me.dt740_110.NumCapiN38Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapiN38(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_110.NumCapiN38Column), Me.dt740_110.NumCapiN38Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter and setter for NumCapi16 pass identical column references, so the next read
        ''' looks in the same field the setter wrote to.
        ''' </summary>
        Public Property NumCapi16 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_110.NumCapi16Column), Me.dt740_110.NumCapi16Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me.Item(Me.dt740_110.NumCapi16Column), value, Me.dt740_110.NumCapi16Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapi16(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_110.NumCapi16Column), Me.dt740_110.NumCapi16Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumCapiN16 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_110.NumCapiN16Column), Me.dt740_110.NumCapiN16Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me.Item(Me.dt740_110.NumCapiN16Column), value, Me.dt740_110.NumCapiN16Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapiN16(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_110.NumCapiN16Column), Me.dt740_110.NumCapiN16Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumCapi39 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_110.NumCapi39Column), Me.dt740_110.NumCapi39Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' Writing goes only through the parameterless property. The flagged NumCapi39
                ' overload below has no Set accessor, so row.NumCapi39(True) = n does not compile.
                Me.SetField(Me.Item(Me.dt740_110.NumCapi39Column), value, Me.dt740_110.NumCapi39Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapi39(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_110.NumCapi39Column), Me.dt740_110.NumCapi39Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumCapiN39 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_110.NumCapiN39Column), Me.dt740_110.NumCapiN39Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me.Item(Me.dt740_110.NumCapiN39Column), value, Me.dt740_110.NumCapiN39Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapiN39(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_110.NumCapiN39Column), Me.dt740_110.NumCapiN39Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumCapi17 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_110.NumCapi17Column), Me.dt740_110.NumCapi17Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me.Item(Me.dt740_110.NumCapi17Column), value, Me.dt740_110.NumCapi17Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NumCapi17(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_110.NumCapi17Column), Me.dt740_110.NumCapi17Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike its neighbours, this property is declared with Overloads, which in VB marks it as
        ''' overloading other members of the same name. This read/write form always reads with the
        ''' flag False.
        ''' </summary>
        Public Overloads Property NumCapiN17 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_110.NumCapiN17Column), Me.dt740_110.NumCapiN17Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' Like every setter here, it reads the current field value from Me.Item before the
                ' write. Setting this property on a deleted row therefore throws at that read
                ' rather than inside SetField.
                Me.SetField(Me.Item(Me.dt740_110.NumCapiN17Column), value, Me.dt740_110.NumCapiN17Column.ColumnName)
            End Set
        End Property
    End Class
End Class
