' Gives each row of the ds740_012 dataset typed Long accessors for 23 columns of dt740_012,
' grouped under the prefixes X34, X35, X36, X37, X39 and X40. Every column gets two properties.
' One is a read/write property that reads through MyBase.GetFieldlong with False and writes
' through MyBase.SetField. The other is a read-only overload that forwards a caller-supplied
' bolNegative flag to the same GetFieldlong call. No state is kept in this class: each call reads
' or writes the underlying row cell through the base row's Item indexer, so the properties can be
' called in any order.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds740_012
    Inherits DataSetBase

    Partial Public Class _740_012Row
        Inherits DataRowBase

        ''' <summary>
        ''' Read/write accessor for the X34Debito cell. The getter hands GetFieldlong three things:
        ''' the current raw cell value from MyBase.Item, the column's name and the literal False.
        ''' The setter hands SetField the current raw cell value, the new Long and the column name.
        ''' Any conversion, null handling or change tracking is done in those base methods, not
        ''' here.
        ''' </summary>
        Public Property X34Debito() As Long
            Get
                ' The column name is taken from the same column object that indexes Item. Renaming
                ' the column in dt740_012 therefore changes both arguments together, and they
                ' cannot drift apart.
                Return MyBase.GetFieldlong(MyBase.Item(dt740_012.X34DebitoColumn), dt740_012.X34DebitoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The incoming value is already a Long when it reaches SetField. Nothing in this
                ' setter checks its range or sign, so any limit on what may be stored has to come
                ' from SetField or the column definition.
                MyBase.SetField(MyBase.Item(dt740_012.X34DebitoColumn), value, dt740_012.X34DebitoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload of X34Debito that differs only in its Boolean parameter, which goes straight to
        ''' GetFieldlong as the third argument. Reading row.X34Debito is the same call as
        ''' row.X34Debito(False). This overload is ReadOnly, so an assignment such as
        ''' row.X34Debito(True) = 5 does not compile; writes must go through the parameterless
        ''' property.
        ''' </summary>
        Public ReadOnly Property X34Debito(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_012.X34DebitoColumn), dt740_012.X34DebitoColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Same get/set pattern as X34Debito, bound to X34EccColumn. Both overloads of a name must
        ''' point at the same column, or the flagged and unflagged reads would return different
        ''' cells.
        ''' </summary>
        Public Property X34Ecc() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_012.X34EccColumn), dt740_012.X34EccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_012.X34EccColumn), value, dt740_012.X34EccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of X34Ecc, identical to the getter above except that bolNegative replaces
        ''' the fixed False.
        ''' </summary>
        Public ReadOnly Property X34Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_012.X34EccColumn), dt740_012.X34EccColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Third column of the X34 group. It is bound to X34RimbColumn in all four places it is
        ''' referenced, which are the getter, the setter and both arguments of the flagged read.
        ''' </summary>
        Public Property X34Rimb() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_012.X34RimbColumn), dt740_012.X34RimbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_012.X34RimbColumn), value, dt740_012.X34RimbColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only flagged overload for X34Rimb; like every overload in this class it has no Set
        ''' block.
        ''' </summary>
        Public ReadOnly Property X34Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_012.X34RimbColumn), dt740_012.X34RimbColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The X35 group starts here and has four columns: Debito, Ecc, Rimb and a Comp column that
        ''' the X34 group does not have.
        ''' </summary>
        Public Property X35Debito() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_012.X35DebitoColumn), dt740_012.X35DebitoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_012.X35DebitoColumn), value, dt740_012.X35DebitoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of X35Debito; the value passed for bolNegative is not inspected here and
        ''' only reaches GetFieldlong.
        ''' </summary>
        Public ReadOnly Property X35Debito(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_012.X35DebitoColumn), dt740_012.X35DebitoColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' X35Ecc accessor, following the same pattern.
        ''' </summary>
        Public Property X35Ecc() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_012.X35EccColumn), dt740_012.X35EccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_012.X35EccColumn), value, dt740_012.X35EccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X35Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_012.X35EccColumn), dt740_012.X35EccColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' X35Rimb accessor. Its column object from dt740_012 supplies both the cell and the name
        ''' passed to the base methods.
        ''' </summary>
        Public Property X35Rimb() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_012.X35RimbColumn), dt740_012.X35RimbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_012.X35RimbColumn), value, dt740_012.X35RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X35Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_012.X35RimbColumn), dt740_012.X35RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' X35Comp, the extra column in the X35 group. Adding another column means adding a
        ''' matching X..Column member on dt740_012 plus both property overloads, copied from a block
        ''' like this one.
        ''' </summary>
        Public Property X35Comp() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_012.X35CompColumn), dt740_012.X35CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_012.X35CompColumn), value, dt740_012.X35CompColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read for X35Comp; the Long result comes back exactly as GetFieldlong returns it.
        ''' </summary>
        Public ReadOnly Property X35Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_012.X35CompColumn), dt740_012.X35CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The X36 group is the largest, with seven columns: Debito, Cred, Ecc, Rimb, Comp,
        ''' MaggCred and _DaRQ.
        ''' </summary>
        Public Property X36Debito() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_012.X36DebitoColumn), dt740_012.X36DebitoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_012.X36DebitoColumn), value, dt740_012.X36DebitoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X36Debito(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_012.X36DebitoColumn), dt740_012.X36DebitoColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' X36Cred is the only column in this class with a Cred suffix. Like the others, it is read
        ''' with False and written through SetField.
        ''' </summary>
        Public Property X36Cred() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_012.X36CredColumn), dt740_012.X36CredColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_012.X36CredColumn), value, dt740_012.X36CredColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X36Cred(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_012.X36CredColumn), dt740_012.X36CredColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' X36Ecc accessor, with the same get/set structure as the earlier Ecc columns.
        ''' </summary>
        Public Property X36Ecc() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_012.X36EccColumn), dt740_012.X36EccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_012.X36EccColumn), value, dt740_012.X36EccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X36Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_012.X36EccColumn), dt740_012.X36EccColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' X36Rimb accessor.
        ''' </summary>
        Public Property X36Rimb() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_012.X36RimbColumn), dt740_012.X36RimbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_012.X36RimbColumn), value, dt740_012.X36RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X36Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_012.X36RimbColumn), dt740_012.X36RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' X36Comp accessor, the second Comp column after X35Comp.
        ''' </summary>
        Public Property X36Comp() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_012.X36CompColumn), dt740_012.X36CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_012.X36CompColumn), value, dt740_012.X36CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X36Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_012.X36CompColumn), dt740_012.X36CompColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' X36MaggCred accessor, bound to X36MaggCredColumn in the getter, the setter and the
        ''' flagged overload.
        ''' </summary>
        Public Property X36MaggCred() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_012.X36MaggCredColumn), dt740_012.X36MaggCredColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_012.X36MaggCredColumn), value, dt740_012.X36MaggCredColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X36MaggCred(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_012.X36MaggCredColumn), dt740_012.X36MaggCredColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This property name contains an underscore, and the column member it uses is
        ''' X36_DaRQColumn with the same spelling. Renaming one side means renaming the other in all
        ''' four references below.
        ''' </summary>
        Public Property X36_DaRQ() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_012.X36_DaRQColumn), dt740_012.X36_DaRQColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_012.X36_DaRQColumn), value, dt740_012.X36_DaRQColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of X36_DaRQ, the last column of the X36 group.
        ''' </summary>
        Public ReadOnly Property X36_DaRQ(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_012.X36_DaRQColumn), dt740_012.X36_DaRQColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The X37 group has three columns, Debito, Ecc and Rimb, laid out exactly like the X34
        ''' group.
        ''' </summary>
        Public Property X37Debito() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_012.X37DebitoColumn), dt740_012.X37DebitoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_012.X37DebitoColumn), value, dt740_012.X37DebitoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X37Debito(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_012.X37DebitoColumn), dt740_012.X37DebitoColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' X37Ecc accessor.
        ''' </summary>
        Public Property X37Ecc() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_012.X37EccColumn), dt740_012.X37EccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_012.X37EccColumn), value, dt740_012.X37EccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X37Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_012.X37EccColumn), dt740_012.X37EccColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' X37Rimb accessor.
        ''' </summary>
        Public Property X37Rimb() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_012.X37RimbColumn), dt740_012.X37RimbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_012.X37RimbColumn), value, dt740_012.X37RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X37Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_012.X37RimbColumn), dt740_012.X37RimbColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The X39 group follows, again with Debito, Ecc and Rimb columns.
        ''' </summary>
        Public Property X39Debito() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_012.X39DebitoColumn), dt740_012.X39DebitoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_012.X39DebitoColumn), value, dt740_012.X39DebitoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X39Debito(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_012.X39DebitoColumn), dt740_012.X39DebitoColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' X39Ecc accessor; the getter passes False, so it matches X39Ecc(False).
        ''' </summary>
        Public Property X39Ecc() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_012.X39EccColumn), dt740_012.X39EccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_012.X39EccColumn), value, dt740_012.X39EccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X39Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_012.X39EccColumn), dt740_012.X39EccColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' X39Rimb accessor.
        ''' </summary>
        Public Property X39Rimb() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_012.X39RimbColumn), dt740_012.X39RimbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_012.X39RimbColumn), value, dt740_012.X39RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X39Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_012.X39RimbColumn), dt740_012.X39RimbColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The X40 group is the last one in this row class and has the same three columns as X37
        ''' and X39.
        ''' </summary>
        Public Property X40Debito() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_012.X40DebitoColumn), dt740_012.X40DebitoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_012.X40DebitoColumn), value, dt740_012.X40DebitoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X40Debito(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_012.X40DebitoColumn), dt740_012.X40DebitoColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' X40Ecc accessor.
        ''' </summary>
        Public Property X40Ecc() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_012.X40EccColumn), dt740_012.X40EccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_012.X40EccColumn), value, dt740_012.X40EccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X40Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_012.X40EccColumn), dt740_012.X40EccColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' X40Rimb accessor, the final read/write property. Its setter, like all the others, sends
        ''' the prior cell value along with the new one to SetField.
        ''' </summary>
        Public Property X40Rimb() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_012.X40RimbColumn), dt740_012.X40RimbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(dt740_012.X40RimbColumn), value, dt740_012.X40RimbColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Final flagged overload. It passes bolNegative to GetFieldlong for the X40Rimb cell and
        ''' returns the resulting Long unchanged.
        ''' </summary>
        Public ReadOnly Property X40Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_012.X40RimbColumn), dt740_012.X40RimbColumn.ColumnName, bolNegative)
            End Get
        End Property


    End Class

End Class
