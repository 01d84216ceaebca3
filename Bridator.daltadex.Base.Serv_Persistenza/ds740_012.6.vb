' Typed Long accessors for the columns of one row in the 740_012 data set, each named X10 to X15
' followed by Ecc, Rimb, Comp, Debito or Cred. Each column gets a read/write property and a
' read-only overload of the same name that takes a Boolean. A read passes three things to the base
' row's GetFieldlong: the cell from the row's default indexer, the column name and a flag. A write
' passes the current cell, the new value and the column name to SetField(Of Long). The
' parameterless getter always passes False, so X10Ecc returns the same as X10Ecc(False).
Imports System.Security.Permissions

Partial Public Class ds740_012
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_012Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The X10 group holds Ecc, Rimb and Comp, in that order. Every column object and column
        ''' name is taken from dt740_012 at each call, so a renamed column needs no edit in this
        ''' class.
        ''' </summary>
        Public Property X10Ecc As Long
            Get

                ' The column is read from dt740_012 twice: once as the key for the row indexer,
                ' and once for its ColumnName. Both therefore name the same column. The fixed
                ' False here is the argument that the overload below lets the caller choose.
                Return Me.GetFieldlong(Me(Me.dt740_012.X10EccColumn), Me.dt740_012.X10EccColumn.ColumnName, False)
            End Get
            Set(Value As Long)
                ' The current cell value goes in first, ahead of the new Value and the column
                ' name. SetField(Of Long) therefore gets both the old and the new value for this
                ' column in one call.
                Me.SetField(Of Long)(Me(Me.dt740_012.X10EccColumn), Value, Me.dt740_012.X10EccColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' A VB property with a parameter, called as X10Ecc(True) or X10Ecc(False). It has no
        ''' setter, so every write goes through the parameterless X10Ecc. Both share one name, and
        ''' VB picks between them by whether an argument is given.
        ''' </summary>
        Public ReadOnly Property X10Ecc(ByVal bolNegative As Boolean) As Long
            Get

                ' Same call as the getter above, except that bolNegative is forwarded unchanged
                ' instead of False. Whatever the flag changes is decided inside GetFieldlong, not
                ' here.
                Return Me.GetFieldlong(Me(Me.dt740_012.X10EccColumn), Me.dt740_012.X10EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same read/write pattern as X10Ecc, bound to X10RimbColumn. Copying a block for a new
        ''' column means changing the column reference in all four places: getter, setter and both
        ''' arguments of the overload.
        ''' </summary>
        Public Property X10Rimb As Long
            Get

                Return Me.GetFieldlong(Me(Me.dt740_012.X10RimbColumn), Me.dt740_012.X10RimbColumn.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_012.X10RimbColumn), Value, Me.dt740_012.X10RimbColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload forwarding bolNegative for X10Rimb; with False it returns the same as the
        ''' X10Rimb property.
        ''' </summary>
        Public ReadOnly Property X10Rimb(ByVal bolNegative As Boolean) As Long
            Get

                Return Me.GetFieldlong(Me(Me.dt740_012.X10RimbColumn), Me.dt740_012.X10RimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Last column of the X10 group. The next property starts the X11 columns, and there is no
        ''' X10Debito accessor between them.
        ''' </summary>
        Public Property X10Comp As Long
            Get

                Return Me.GetFieldlong(Me(Me.dt740_012.X10CompColumn), Me.dt740_012.X10CompColumn.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_012.X10CompColumn), Value, Me.dt740_012.X10CompColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload for X10Comp; its only difference from the getter above is the forwarded
        ''' bolNegative.
        ''' </summary>
        Public ReadOnly Property X10Comp(ByVal bolNegative As Boolean) As Long
            Get

                Return Me.GetFieldlong(Me(Me.dt740_012.X10CompColumn), Me.dt740_012.X10CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' X11 is the first group with a Debito column. Its order is Debito, Ecc, Rimb, with no
        ''' Comp accessor before X12Debito.
        ''' </summary>
        Public Property X11Debito As Long
            Get

                ' Getter for X11Debito. As everywhere in this class, False is passed as the flag.
                Return Me.GetFieldlong(Me(Me.dt740_012.X11DebitoColumn), Me.dt740_012.X11DebitoColumn.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_012.X11DebitoColumn), Value, Me.dt740_012.X11DebitoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload for X11Debito. Reading through it with False and through the property gives the
        ''' same call to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property X11Debito(ByVal bolNegative As Boolean) As Long
            Get

                Return Me.GetFieldlong(Me(Me.dt740_012.X11DebitoColumn), Me.dt740_012.X11DebitoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' X11Ecc follows the same layout as X10Ecc, with the X11EccColumn reference used for both
        ''' the cell and the name.
        ''' </summary>
        Public Property X11Ecc As Long
            Get

                Return Me.GetFieldlong(Me(Me.dt740_012.X11EccColumn), Me.dt740_012.X11EccColumn.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_012.X11EccColumn), Value, Me.dt740_012.X11EccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X11Ecc(ByVal bolNegative As Boolean) As Long
            Get

                Return Me.GetFieldlong(Me(Me.dt740_012.X11EccColumn), Me.dt740_012.X11EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Last accessor of the X11 group. The X12 group that follows is the first to contain all
        ''' four of Debito, Ecc, Rimb and Comp.
        ''' </summary>
        Public Property X11Rimb As Long
            Get

                Return Me.GetFieldlong(Me(Me.dt740_012.X11RimbColumn), Me.dt740_012.X11RimbColumn.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_012.X11RimbColumn), Value, Me.dt740_012.X11RimbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X11Rimb(ByVal bolNegative As Boolean) As Long
            Get

                Return Me.GetFieldlong(Me(Me.dt740_012.X11RimbColumn), Me.dt740_012.X11RimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' From X12 through X14 each group has four columns, in the order Debito, Ecc, Rimb, Comp.
        ''' Each column has the same two properties as above.
        ''' </summary>
        Public Property X12Debito As Long
            Get

                Return Me.GetFieldlong(Me(Me.dt740_012.X12DebitoColumn), Me.dt740_012.X12DebitoColumn.ColumnName, False)
            End Get
            Set(Value As Long)
                ' The setter passes the value straight through as a Long. No range check or sign
                ' handling is done in this class before SetField(Of Long).
                Me.SetField(Of Long)(Me(Me.dt740_012.X12DebitoColumn), Value, Me.dt740_012.X12DebitoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X12Debito(ByVal bolNegative As Boolean) As Long
            Get

                Return Me.GetFieldlong(Me(Me.dt740_012.X12DebitoColumn), Me.dt740_012.X12DebitoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property X12Ecc As Long
            Get

                Return Me.GetFieldlong(Me(Me.dt740_012.X12EccColumn), Me.dt740_012.X12EccColumn.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_012.X12EccColumn), Value, Me.dt740_012.X12EccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X12Ecc(ByVal bolNegative As Boolean) As Long
            Get

                Return Me.GetFieldlong(Me(Me.dt740_012.X12EccColumn), Me.dt740_012.X12EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property X12Rimb As Long
            Get

                Return Me.GetFieldlong(Me(Me.dt740_012.X12RimbColumn), Me.dt740_012.X12RimbColumn.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_012.X12RimbColumn), Value, Me.dt740_012.X12RimbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X12Rimb(ByVal bolNegative As Boolean) As Long
            Get

                Return Me.GetFieldlong(Me(Me.dt740_012.X12RimbColumn), Me.dt740_012.X12RimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' X12Comp closes the X12 group. Its getter and overload differ only in the third argument
        ''' passed to GetFieldlong.
        ''' </summary>
        Public Property X12Comp As Long
            Get

                Return Me.GetFieldlong(Me(Me.dt740_012.X12CompColumn), Me.dt740_012.X12CompColumn.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_012.X12CompColumn), Value, Me.dt740_012.X12CompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X12Comp(ByVal bolNegative As Boolean) As Long
            Get

                Return Me.GetFieldlong(Me(Me.dt740_012.X12CompColumn), Me.dt740_012.X12CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' X13 group: Debito, Ecc, Rimb, Comp, laid out exactly like X12.
        ''' </summary>
        Public Property X13Debito As Long
            Get

                Return Me.GetFieldlong(Me(Me.dt740_012.X13DebitoColumn), Me.dt740_012.X13DebitoColumn.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_012.X13DebitoColumn), Value, Me.dt740_012.X13DebitoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload for X13Debito. bolNegative is forwarded as is, so callers choose the flag per
        ''' read rather than per row.
        ''' </summary>
        Public ReadOnly Property X13Debito(ByVal bolNegative As Boolean) As Long
            Get

                Return Me.GetFieldlong(Me(Me.dt740_012.X13DebitoColumn), Me.dt740_012.X13DebitoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property X13Ecc As Long
            Get

                Return Me.GetFieldlong(Me(Me.dt740_012.X13EccColumn), Me.dt740_012.X13EccColumn.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_012.X13EccColumn), Value, Me.dt740_012.X13EccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X13Ecc(ByVal bolNegative As Boolean) As Long
            Get

                Return Me.GetFieldlong(Me(Me.dt740_012.X13EccColumn), Me.dt740_012.X13EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property X13Rimb As Long
            Get

                Return Me.GetFieldlong(Me(Me.dt740_012.X13RimbColumn), Me.dt740_012.X13RimbColumn.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_012.X13RimbColumn), Value, Me.dt740_012.X13RimbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X13Rimb(ByVal bolNegative As Boolean) As Long
            Get

                Return Me.GetFieldlong(Me(Me.dt740_012.X13RimbColumn), Me.dt740_012.X13RimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' X13Comp closes the X13 group before the X14 columns.
        ''' </summary>
        Public Property X13Comp As Long
            Get

                Return Me.GetFieldlong(Me(Me.dt740_012.X13CompColumn), Me.dt740_012.X13CompColumn.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_012.X13CompColumn), Value, Me.dt740_012.X13CompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X13Comp(ByVal bolNegative As Boolean) As Long
            Get

                Return Me.GetFieldlong(Me(Me.dt740_012.X13CompColumn), Me.dt740_012.X13CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' X14 group: Debito, Ecc, Rimb, Comp, the same four-column layout as X12 and X13.
        ''' </summary>
        Public Property X14Debito As Long
            Get

                Return Me.GetFieldlong(Me(Me.dt740_012.X14DebitoColumn), Me.dt740_012.X14DebitoColumn.ColumnName, False)
            End Get
            Set(Value As Long)
                ' As in the other setters, the cell is fetched through the row indexer just before
                ' the call, so the value passed as current is whatever the row holds at that
                ' moment.
                Me.SetField(Of Long)(Me(Me.dt740_012.X14DebitoColumn), Value, Me.dt740_012.X14DebitoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X14Debito(ByVal bolNegative As Boolean) As Long
            Get

                Return Me.GetFieldlong(Me(Me.dt740_012.X14DebitoColumn), Me.dt740_012.X14DebitoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property X14Ecc As Long
            Get

                Return Me.GetFieldlong(Me(Me.dt740_012.X14EccColumn), Me.dt740_012.X14EccColumn.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_012.X14EccColumn), Value, Me.dt740_012.X14EccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X14Ecc(ByVal bolNegative As Boolean) As Long
            Get

                Return Me.GetFieldlong(Me(Me.dt740_012.X14EccColumn), Me.dt740_012.X14EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property X14Rimb As Long
            Get

                Return Me.GetFieldlong(Me(Me.dt740_012.X14RimbColumn), Me.dt740_012.X14RimbColumn.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_012.X14RimbColumn), Value, Me.dt740_012.X14RimbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X14Rimb(ByVal bolNegative As Boolean) As Long
            Get

                Return Me.GetFieldlong(Me(Me.dt740_012.X14RimbColumn), Me.dt740_012.X14RimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' X14Comp closes the X14 group.
        ''' </summary>
        Public Property X14Comp As Long
            Get

                Return Me.GetFieldlong(Me(Me.dt740_012.X14CompColumn), Me.dt740_012.X14CompColumn.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_012.X14CompColumn), Value, Me.dt740_012.X14CompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X14Comp(ByVal bolNegative As Boolean) As Long
            Get

                Return Me.GetFieldlong(Me(Me.dt740_012.X14CompColumn), Me.dt740_012.X14CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' X15 is the largest group, with five columns: Debito, Cred, Ecc, Rimb, Comp. Cred sits
        ''' between Debito and Ecc.
        ''' </summary>
        Public Property X15Debito As Long
            Get

                Return Me.GetFieldlong(Me(Me.dt740_012.X15DebitoColumn), Me.dt740_012.X15DebitoColumn.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_012.X15DebitoColumn), Value, Me.dt740_012.X15DebitoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X15Debito(ByVal bolNegative As Boolean) As Long
            Get

                Return Me.GetFieldlong(Me(Me.dt740_012.X15DebitoColumn), Me.dt740_012.X15DebitoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' X15Cred is the only Cred column in this class. Its read and write calls are built
        ''' exactly like the Debito ones.
        ''' </summary>
        Public Property X15Cred As Long
            Get

                Return Me.GetFieldlong(Me(Me.dt740_012.X15CredColumn), Me.dt740_012.X15CredColumn.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_012.X15CredColumn), Value, Me.dt740_012.X15CredColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload for X15Cred, forwarding bolNegative as the third argument to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property X15Cred(ByVal bolNegative As Boolean) As Long
            Get

                Return Me.GetFieldlong(Me(Me.dt740_012.X15CredColumn), Me.dt740_012.X15CredColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property X15Ecc As Long
            Get

                Return Me.GetFieldlong(Me(Me.dt740_012.X15EccColumn), Me.dt740_012.X15EccColumn.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_012.X15EccColumn), Value, Me.dt740_012.X15EccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X15Ecc(ByVal bolNegative As Boolean) As Long
            Get

                Return Me.GetFieldlong(Me(Me.dt740_012.X15EccColumn), Me.dt740_012.X15EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property X15Rimb As Long
            Get

                Return Me.GetFieldlong(Me(Me.dt740_012.X15RimbColumn), Me.dt740_012.X15RimbColumn.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_012.X15RimbColumn), Value, Me.dt740_012.X15RimbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property X15Rimb(ByVal bolNegative As Boolean) As Long
            Get

                Return Me.GetFieldlong(Me(Me.dt740_012.X15RimbColumn), Me.dt740_012.X15RimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' X15Comp is the last column accessor of the row class.
        ''' </summary>
        Public Property X15Comp As Long
            Get

                Return Me.GetFieldlong(Me(Me.dt740_012.X15CompColumn), Me.dt740_012.X15CompColumn.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_012.X15CompColumn), Value, Me.dt740_012.X15CompColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The final overload follows the same rule as every other: identical to the getter above,
        ''' except that bolNegative is forwarded unchanged in place of False.
        ''' </summary>
        Public ReadOnly Property X15Comp(ByVal bolNegative As Boolean) As Long
            Get

                Return Me.GetFieldlong(Me(Me.dt740_012.X15CompColumn), Me.dt740_012.X15CompColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
