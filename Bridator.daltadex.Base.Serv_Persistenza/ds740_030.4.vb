Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds740_030
    Inherits DataSetBase

    Partial Public Class _740_030Row
        Inherits DataRowBase

        ''' <summary>
        ''' Unlike the neighbouring fields, IIAcc_LM45 is exposed here only through this flagged
        ''' read-only accessor. There is no parameterless getter or setter beside it.
        ''' </summary>
        Public ReadOnly Property IIAcc_LM45(ByVal bolNegative As Boolean) As Decimal
            Get
                ' MyBase binds the read to DataRowBase's GetFieldDec even if this row class
                ' overrides it. The setters call Me.SetField, which would pick up an override.
                ' Keep this asymmetry in mind before overriding either helper.
                Return MyBase.GetFieldDec(Me(Me.dt740_030.IIAcc_LM45Column), Me.dt740_030.IIAcc_LM45Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The parameterless getter does the same read as IAccF24_LM45(False). Both overloads of
        ''' each field must name the same column and the same helper, or plain and flagged reads of
        ''' one field will disagree.
        ''' </summary>
        Public Property IAccF24_LM45() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_030.IAccF24_LM45Column), Me.dt740_030.IAccF24_LM45Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The first argument is the cell's current value, read through the row indexer,
                ' not the column object. So even a write reads the cell first, and on a deleted
                ' row that read throws DeletedRowInaccessibleException before anything is stored.
                Me.SetField(Me(Me.dt740_030.IAccF24_LM45Column), value, Me.dt740_030.IAccF24_LM45Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' bolNegative is passed to GetFieldDec unchanged, so its effect on the returned value is
        ''' decided entirely in that helper.
        ''' </summary>
        Public ReadOnly Property IAccF24_LM45(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_030.IAccF24_LM45Column), Me.dt740_030.IAccF24_LM45Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IIAccF24_LM45() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_030.IIAccF24_LM45Column), Me.dt740_030.IIAccF24_LM45Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' VB evaluates Me(column) before SetField runs, so SetField receives the cell's
                ' old value and the new value together in one call.
                Me.SetField(Me(Me.dt740_030.IIAccF24_LM45Column), value, Me.dt740_030.IIAccF24_LM45Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' With bolNegative set to False, this read matches IIAccF24_LM45() exactly, because both
        ''' pass identical arguments to GetFieldDec.
        ''' </summary>
        Public ReadOnly Property IIAccF24_LM45(ByVal bolNegative As Boolean) As Decimal
            Get
                ' If the column object belonged to a different table, the DataRow indexer would
                ' throw an ArgumentException before GetFieldDec is reached.
                Return MyBase.GetFieldDec(Me(Me.dt740_030.IIAccF24_LM45Column), Me.dt740_030.IIAccF24_LM45Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like M18c2, M18c3, M32c3, M32c4, W6EccDicPre and W6EccComF24, this field is read with
        ''' GetFieldlong and typed Long, so it carries whole numbers only. The other fields use
        ''' GetFieldDec and Decimal. To change a field's type, change the getter, the setter and the
        ''' flagged overload together.
        ''' </summary>
        Public Property Q49EccPrec() As Long
            Get
                ' GetFieldlong must hand back a Long. So whatever happens to a stored value with a
                ' fraction, or one outside Long's range of about plus or minus 9.2 quintillion, is
                ' decided in that helper, not here.
                Return MyBase.GetFieldlong(Me(Me.dt740_030.Q49EccPrecColumn), Me.dt740_030.Q49EccPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter's value type must stay the same as the getter's. Otherwise a value
                ' read from this property and written back would not go through the same type.
                Me.SetField(Me(Me.dt740_030.Q49EccPrecColumn), value, Me.dt740_030.Q49EccPrecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This Long overload forwards bolNegative to GetFieldlong, not GetFieldDec. Any handling
        ''' of the flag must therefore match in both helpers for Long and Decimal fields to behave
        ''' alike.
        ''' </summary>
        Public ReadOnly Property Q49EccPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_030.Q49EccPrecColumn), Me.dt740_030.Q49EccPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q49EccF24 is another Long field. Its getter, setter and flagged getter must all keep
        ''' Long and GetFieldlong in step.
        ''' </summary>
        Public Property Q49EccF24() As Long
            Get
                ' Because this getter fixes bolNegative at False, it cannot ask for the flagged
                ' behaviour. Callers who need the flag must use the overload below.
                Return MyBase.GetFieldlong(Me(Me.dt740_030.Q49EccF24Column), Me.dt740_030.Q49EccF24Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' A caller holding a Decimal must convert it to Long before assigning. Where
                ' narrowing is allowed, VB rounds half to even, so 2.5 arrives here as 2 and 3.5
                ' arrives as 4.
                Me.SetField(Me(Me.dt740_030.Q49EccF24Column), value, Me.dt740_030.Q49EccF24Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The indexed form Q49EccF24(True) and the plain Q49EccF24 are separate members, told
        ''' apart only by their parameter count. Removing this overload makes every flagged call a
        ''' compile error rather than a silent fallback to the plain read.
        ''' </summary>
        Public ReadOnly Property Q49EccF24(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_030.Q49EccF24Column), Me.dt740_030.Q49EccF24Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q49IAccdovuto goes back to the Decimal helpers. A fractional amount such as 150.75
        ''' therefore passes through this class untouched in both directions.
        ''' </summary>
        Public Property Q49IAccdovuto() As Decimal
            Get
                ' Each call looks the column up again through dt740_030, so the row keeps no
                ' column object of its own between calls.
                Return MyBase.GetFieldDec(Me(Me.dt740_030.Q49IAccdovutoColumn), Me.dt740_030.Q49IAccdovutoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The Decimal goes to SetField exactly as given. Any rounding to the column's
                ' scale is not done in this setter.
                Me.SetField(Me(Me.dt740_030.Q49IAccdovutoColumn), value, Me.dt740_030.Q49IAccdovutoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q49IAccdovuto(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_030.Q49IAccdovutoColumn), Me.dt740_030.Q49IAccdovutoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q49IAccver and Q49IAccdovuto are separate columns. This class derives neither from the
        ''' other, and each setter passes only its own column to SetField.
        ''' </summary>
        Public Property Q49IAccver() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_030.Q49IAccverColumn), Me.dt740_030.Q49IAccverColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' Every write goes through SetField instead of assigning to Me(column) directly. A
                ' change to how cells are stored then needs only SetField to change, not each of
                ' these setters.
                Me.SetField(Me(Me.dt740_030.Q49IAccverColumn), value, Me.dt740_030.Q49IAccverColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q49IAccver(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_030.Q49IAccverColumn), Me.dt740_030.Q49IAccverColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q49IIAccdovuto and Q49IIAccver mirror the Q49IAcc pair on their own columns. The class
        ''' keeps no relation among the four, so any total or cross-check must be computed by the
        ''' caller.
        ''' </summary>
        Public Property Q49IIAccdovuto() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_030.Q49IIAccdovutoColumn), Me.dt740_030.Q49IIAccdovutoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_030.Q49IIAccdovutoColumn), value, Me.dt740_030.Q49IIAccdovutoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q49IIAccdovuto(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_030.Q49IIAccdovutoColumn), Me.dt740_030.Q49IIAccdovutoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q49IIAccver() As Decimal
            Get
                ' While a BeginEdit is open, the DataRow indexer returns the proposed version. A
                ' read that follows a write in the same edit therefore sees the new value, not the
                ' original.
                Return MyBase.GetFieldDec(Me(Me.dt740_030.Q49IIAccverColumn), Me.dt740_030.Q49IIAccverColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_030.Q49IIAccverColumn), value, Me.dt740_030.Q49IIAccverColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q49IIAccver(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_030.Q49IIAccverColumn), Me.dt740_030.Q49IIAccverColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' M18c2 holds whole numbers. Widening it to Decimal elsewhere loses nothing, because every
        ''' Long value fits exactly in a Decimal.
        ''' </summary>
        Public Property M18c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_030.M18c2Column), Me.dt740_030.M18c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField is called with a Long here and with a Decimal in the Decimal setters.
                ' Its value parameter must therefore accept both types, or this class would not
                ' compile.
                Me.SetField(Me(Me.dt740_030.M18c2Column), value, Me.dt740_030.M18c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M18c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_030.M18c2Column), Me.dt740_030.M18c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' M18c3 differs from M18c2 only in the column it names. Both must stay on GetFieldlong so
        ''' that the two values compare as the same type.
        ''' </summary>
        Public Property M18c3() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_030.M18c3Column), Me.dt740_030.M18c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_030.M18c3Column), value, Me.dt740_030.M18c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M18c3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_030.M18c3Column), Me.dt740_030.M18c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This property and the next three M18 properties are Decimal. Mixing one of them with
        ''' M18c2 or M18c3 in an expression promotes the Long to Decimal, so 3 plus 0.5D gives 3.5D.
        ''' </summary>
        Public Property M18IAccDov() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_030.M18IAccDovColumn), Me.dt740_030.M18IAccDovColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_030.M18IAccDovColumn), value, Me.dt740_030.M18IAccDovColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged Decimal reads such as this one differ from the plain getter only in the third
        ''' argument. Two calls with the same flag on an unchanged cell therefore return the same
        ''' value.
        ''' </summary>
        Public ReadOnly Property M18IAccDov(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_030.M18IAccDovColumn), Me.dt740_030.M18IAccDovColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M18IAccVerF24() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_030.M18IAccVerF24Column), Me.dt740_030.M18IAccVerF24Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' This setter makes no comparison with the current value. An unchanged value is
                ' written like any other unless SetField itself skips it.
                Me.SetField(Me(Me.dt740_030.M18IAccVerF24Column), value, Me.dt740_030.M18IAccVerF24Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M18IAccVerF24(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_030.M18IAccVerF24Column), Me.dt740_030.M18IAccVerF24Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' M18IIAccDov pairs with M18IAccDov in the same way the Q49 pairs do. Nothing here links
        ''' the two columns, so updating one leaves the other as it was.
        ''' </summary>
        Public Property M18IIAccDov() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_030.M18IIAccDovColumn), Me.dt740_030.M18IIAccDovColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_030.M18IIAccDovColumn), value, Me.dt740_030.M18IIAccDovColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M18IIAccDov(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_030.M18IIAccDovColumn), Me.dt740_030.M18IIAccDovColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The trailing F24 says nothing about the type. M18IIAccVerF24 is Decimal, while Q49EccF24
        ''' and W6EccComF24 are Long, so check which helper a property calls rather than relying on
        ''' its name.
        ''' </summary>
        Public Property M18IIAccVerF24() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_030.M18IIAccVerF24Column), Me.dt740_030.M18IIAccVerF24Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_030.M18IIAccVerF24Column), value, Me.dt740_030.M18IIAccVerF24Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A block copied from here to add a field has six column references across the getter,
        ''' setter and flagged getter. All six must be renamed, or one accessor will silently read
        ''' or write a neighbour's column.
        ''' </summary>
        Public ReadOnly Property M18IIAccVerF24(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_030.M18IIAccVerF24Column), Me.dt740_030.M18IIAccVerF24Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The M32 group repeats the M18 layout column for column: two Long fields, then four
        ''' Decimal fields in the same order.
        ''' </summary>
        Public Property M32c3() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_030.M32c3Column), Me.dt740_030.M32c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' This setter has the same shape as the M18c2 setter, and like every setter it
                ' reads the old cell first. On a deleted row the write fails for the same reason
                ' given for IAccF24_LM45.
                Me.SetField(Me(Me.dt740_030.M32c3Column), value, Me.dt740_030.M32c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M32c3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_030.M32c3Column), Me.dt740_030.M32c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M32c4() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_030.M32c4Column), Me.dt740_030.M32c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_030.M32c4Column), value, Me.dt740_030.M32c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M32c4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_030.M32c4Column), Me.dt740_030.M32c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' M32IAccDov starts the Decimal half of the M32 group. From here to M32IIAccVerF24, every
        ''' accessor uses GetFieldDec.
        ''' </summary>
        Public Property M32IAccDov() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_030.M32IAccDovColumn), Me.dt740_030.M32IAccDovColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_030.M32IAccDovColumn), value, Me.dt740_030.M32IAccDovColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M32IAccDov(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Like every flagged getter, this one is ReadOnly. Assigning to M32IAccDov
                ' therefore always resolves to the parameterless property, whatever argument a
                ' caller might try to add.
                Return MyBase.GetFieldDec(Me(Me.dt740_030.M32IAccDovColumn), Me.dt740_030.M32IAccDovColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M32IAccVerF24() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_030.M32IAccVerF24Column), Me.dt740_030.M32IAccVerF24Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_030.M32IAccVerF24Column), value, Me.dt740_030.M32IAccVerF24Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M32IAccVerF24(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_030.M32IAccVerF24Column), Me.dt740_030.M32IAccVerF24Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' M32IIAccDov is the third of the four M32 Decimal fields. Its accessors differ from
        ''' M32IAccDov only in the column named.
        ''' </summary>
        Public Property M32IIAccDov() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_030.M32IIAccDovColumn), Me.dt740_030.M32IIAccDovColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_030.M32IIAccDovColumn), value, Me.dt740_030.M32IIAccDovColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M32IIAccDov(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_030.M32IIAccDovColumn), Me.dt740_030.M32IIAccDovColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M32IIAccVerF24() As Decimal
            Get
                ' The plain getter and setter name the same column. A value written here and read
                ' straight back comes through GetFieldDec with the flag False.
                Return MyBase.GetFieldDec(Me(Me.dt740_030.M32IIAccVerF24Column), Me.dt740_030.M32IIAccVerF24Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_030.M32IIAccVerF24Column), value, Me.dt740_030.M32IIAccVerF24Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M32IIAccVerF24(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This is the last Decimal accessor in the class. Everything after it reads
                ' through GetFieldlong and holds Long values.
                Return MyBase.GetFieldDec(Me(Me.dt740_030.M32IIAccVerF24Column), Me.dt740_030.M32IIAccVerF24Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' W6EccDicPre and W6EccComF24 form the final Long pair. With Q49EccPrec, Q49EccF24 and the
        ''' four M-group c fields, they make eight Long fields; every other field here is Decimal.
        ''' </summary>
        Public Property W6EccDicPre() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_030.W6EccDicPreColumn), Me.dt740_030.W6EccDicPreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The value reaches SetField as a Long. A Decimal such as 12.7 assigned by a
                ' caller has already been rounded to 13 by VB's conversion before this line runs.
                Me.SetField(Me(Me.dt740_030.W6EccDicPreColumn), value, Me.dt740_030.W6EccDicPreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W6EccDicPre(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_030.W6EccDicPreColumn), Me.dt740_030.W6EccDicPreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property W6EccComF24() As Long
            Get
                ' Like the other Long getters, this one passes False. Unless GetFieldlong treats
                ' the flag differently from GetFieldDec, a plain read of a Long field and of a
                ' Decimal field behave alike.
                Return MyBase.GetFieldlong(Me(Me.dt740_030.W6EccComF24Column), Me.dt740_030.W6EccComF24Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Reading Me(column) for the old value goes through the same indexer the getter
                ' uses. A column missing from the row's table therefore fails the same way on read
                ' and on write.
                Me.SetField(Me(Me.dt740_030.W6EccComF24Column), value, Me.dt740_030.W6EccComF24Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W6EccComF24(ByVal bolNegative As Boolean) As Long
            Get
                ' Each plain getter passes False, and each flagged getter is the only accessor
                ' that forwards a caller's choice. For this column, this overload is the only path
                ' by which outside code can reach GetFieldlong with the flag True.
                Return MyBase.GetFieldlong(Me(Me.dt740_030.W6EccComF24Column), Me.dt740_030.W6EccComF24Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
