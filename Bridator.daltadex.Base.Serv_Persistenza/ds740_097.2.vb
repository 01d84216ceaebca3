Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds740_097
    Inherits DataSetBase


    Partial Public Class _740_097Row
        Inherits DataRowBase

#Region " properties "

#Region " Typed properties "


        ''' <summary>
        ''' U6Prec is declared here only in this read-only form that takes the flag. Every other
        ''' amount pairs its flagged reader with a settable parameterless property.
        ''' </summary>
        Public ReadOnly Property U6Prec(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is passed to GetFieldlong unchanged, and that helper decides how a
                ' negative stored value comes back for True or False. All flagged readers stay
                ' consistent only while they call this same helper.
                Return GetFieldlong(Me(dt740_097.U6PrecColumn), dt740_097.U6PrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Every amount below follows the same pattern. The parameterless property reads the
        ''' value as stored and is the only writable path. The overload taking bolNegative is
        ''' read-only. VB picks between them by argument count, so row.U7Rit gives the stored
        ''' value and row.U7Rit(True) gives the flagged read.
        ''' </summary>
        Public Property U7Rit As Long
            Get
                ' Me(column) returns the row's current value as Object, and that value can be
                ' DBNull for a field never set. Converting it to Long is left to GetFieldlong,
                ' so this getter adds no handling of its own.
                Return GetFieldlong(Me(dt740_097.U7RitColumn), dt740_097.U7RitColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' The setter passes the current value and the column name along with the new
                ' value. The name is read from the column object instead of being written as a
                ' literal, so renaming the column in the table needs no change here.
                SetField(Me(dt740_097.U7RitColumn), Value, dt740_097.U7RitColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' A value read with the flag cannot be written back through this overload. Writes go
        ''' through U7Rit without arguments.
        ''' </summary>
        Public ReadOnly Property U7Rit(ByVal bolNegative As Boolean) As Long
            Get
                ' The parameterless getter above makes this same call without the third argument,
                ' so the two U7Rit readers can differ only in what GetFieldlong does with
                ' bolNegative.
                Return GetFieldlong(Me(dt740_097.U7RitColumn), dt740_097.U7RitColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' U7IvaPerAcc repeats the U7Rit shape with only the column changed. When this block is
        ''' copied for a new amount, all five column references in the pair must be switched
        ''' together, or the getter and setter would address different columns.
        ''' </summary>
        Public Property U7IvaPerAcc As Long
            Get
                ' Passing a DataColumn to the row indexer throws an ArgumentException when that
                ' column is not part of the row's table, so dt740_097 has to refer to the table
                ' this row belongs to.
                Return GetFieldlong(Me(dt740_097.U7IvaPerAccColumn), dt740_097.U7IvaPerAccColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' SetField receives the cell's current value, the new Long and the column name, in
                ' that order. If SetField declares its first parameter ByRef, VB copies the result
                ' back into Me(column) after the call; with ByVal it only sees the old value.
                SetField(Me(dt740_097.U7IvaPerAccColumn), Value, dt740_097.U7IvaPerAccColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Because this overload is ReadOnly, a statement such as row.U7IvaPerAcc(True) = 10 does
        ''' not compile, which keeps every write on the parameterless form.
        ''' </summary>
        Public ReadOnly Property U7IvaPerAcc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_097.U7IvaPerAccColumn), dt740_097.U7IvaPerAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each getter evaluates Me(column) on every access and the row keeps no copy of its own,
        ''' so reading U7IvaSal before and after an edit returns whatever the cell holds at that
        ''' moment.
        ''' </summary>
        Public Property U7IvaSal As Long
            Get
                Return GetFieldlong(Me(dt740_097.U7IvaSalColumn), dt740_097.U7IvaSalColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' Value is already a Long when it reaches SetField. Assigning an Integer or Short
                ' to U7IvaSal widens without loss, while a Double or Decimal needs Option Strict
                ' Off and is rounded, throwing OverflowException when it falls outside the Long
                ' range.
                SetField(Me(dt740_097.U7IvaSalColumn), Value, dt740_097.U7IvaSalColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Called with a variable, as in row.U7IvaSal(flag), one line of caller code can switch
        ''' between the two readings at run time.
        ''' </summary>
        Public ReadOnly Property U7IvaSal(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_097.U7IvaSalColumn), dt740_097.U7IvaSalColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' U7IresAcc and U7IresSal are separate columns with separate pairs, and nothing in this
        ''' class derives one from the other or keeps them in step.
        ''' </summary>
        Public Property U7IresAcc As Long
            Get
                Return GetFieldlong(Me(dt740_097.U7IresAccColumn), dt740_097.U7IresAccColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_097.U7IresAccColumn), Value, dt740_097.U7IresAccColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flagged reader reads the same cell as the U7IresAcc getter above, so both see any
        ''' value written through the setter immediately.
        ''' </summary>
        Public ReadOnly Property U7IresAcc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_097.U7IresAccColumn), dt740_097.U7IresAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U7IresSal As Long
            Get
                ' The column is looked up through dt740_097 on every call, so the getter depends
                ' on that reference staying valid for the row's lifetime.
                Return GetFieldlong(Me(dt740_097.U7IresSalColumn), dt740_097.U7IresSalColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_097.U7IresSalColumn), Value, dt740_097.U7IresSalColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' As with every flagged reader here, a value obtained with True or False is a Long copy;
        ''' changing it in the caller leaves the row untouched.
        ''' </summary>
        Public ReadOnly Property U7IresSal(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_097.U7IresSalColumn), dt740_097.U7IresSalColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' U7ImpSost follows the same getter, setter and flagged-reader layout. Its Long type means
        ''' a fractional amount cannot be stored through this property.
        ''' </summary>
        Public Property U7ImpSost As Long
            Get
                Return GetFieldlong(Me(dt740_097.U7ImpSostColumn), dt740_097.U7ImpSostColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' Only the column differs from the other setters, so a change to how amounts are
                ' written belongs in SetField, not in each property.
                SetField(Me(dt740_097.U7ImpSostColumn), Value, dt740_097.U7ImpSostColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U7ImpSost(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_097.U7ImpSostColumn), dt740_097.U7ImpSostColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' U7Irap keeps the standard pair. Nothing in this row links it to the other U7 amounts, so
        ''' totals across them are left to callers.
        ''' </summary>
        Public Property U7Irap As Long
            Get
                Return GetFieldlong(Me(dt740_097.U7IrapColumn), dt740_097.U7IrapColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_097.U7IrapColumn), Value, dt740_097.U7IrapColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Omitting the argument, as in row.U7Irap, selects the settable form instead of this one,
        ''' because VB matches the zero-argument overload first.
        ''' </summary>
        Public ReadOnly Property U7Irap(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_097.U7IrapColumn), dt740_097.U7IrapColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' U7Prec has both forms, while U6Prec above has only the flagged reader, so callers can
        ''' assign row.U7Prec but this class offers no property for assigning U6Prec.
        ''' </summary>
        Public Property U7Prec As Long
            Get
                Return GetFieldlong(Me(dt740_097.U7PrecColumn), dt740_097.U7PrecColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_097.U7PrecColumn), Value, dt740_097.U7PrecColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This reader and the flagged U6Prec reader make identical calls apart from the column, so
        ''' they treat the flag the same way.
        ''' </summary>
        Public ReadOnly Property U7Prec(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_097.U7PrecColumn), dt740_097.U7PrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' U8 and U8Prec below sit in two distinct columns; writing one never changes the other
        ''' through this class.
        ''' </summary>
        Public Property U8 As Long
            Get
                Return GetFieldlong(Me(dt740_097.U8Column), dt740_097.U8Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_097.U8Column), Value, dt740_097.U8Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' A caller holding a Boolean from elsewhere can pass it straight through, since the
        ''' parameter is taken ByVal and is not changed.
        ''' </summary>
        Public ReadOnly Property U8(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_097.U8Column), dt740_097.U8Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' U8Prec repeats the pair; its setter and getter both name U8PrecColumn, which is what
        ''' keeps the write and later read on one cell.
        ''' </summary>
        Public Property U8Prec As Long
            Get
                Return GetFieldlong(Me(dt740_097.U8PrecColumn), dt740_097.U8PrecColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_097.U8PrecColumn), Value, dt740_097.U8PrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U8Prec(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_097.U8PrecColumn), dt740_097.U8PrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' U9c1 and U9c3 are independent amounts, each with its own column and its own pair of
        ''' properties.
        ''' </summary>
        Public Property U9c1 As Long
            Get
                Return GetFieldlong(Me(dt740_097.U9c1Column), dt740_097.U9c1Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_097.U9c1Column), Value, dt740_097.U9c1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like the other flagged readers, this overload passes bolNegative as given; a caller
        ''' wanting both readings of U9c1 makes two calls, each touching the row once.
        ''' </summary>
        Public ReadOnly Property U9c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_097.U9c1Column), dt740_097.U9c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' U9c3 follows the identical pattern, so reading, writing and the flagged form behave as
        ''' for U9c1.
        ''' </summary>
        Public Property U9c3 As Long
            Get
                Return GetFieldlong(Me(dt740_097.U9c3Column), dt740_097.U9c3Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_097.U9c3Column), Value, dt740_097.U9c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U9c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_097.U9c3Column), dt740_097.U9c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' U9Prec completes the U9 group with the same three accessors over its own column.
        ''' </summary>
        Public Property U9Prec As Long
            Get
                Return GetFieldlong(Me(dt740_097.U9PrecColumn), dt740_097.U9PrecColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_097.U9PrecColumn), Value, dt740_097.U9PrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U9Prec(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_097.U9PrecColumn), dt740_097.U9PrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' U10 and U10Prec, then U11 and U11Prec, repeat the pair layout with no extra rules.
        ''' </summary>
        Public Property U10 As Long
            Get
                Return GetFieldlong(Me(dt740_097.U10Column), dt740_097.U10Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_097.U10Column), Value, dt740_097.U10Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U10(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_097.U10Column), dt740_097.U10Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property U10Prec As Long
            Get
                Return GetFieldlong(Me(dt740_097.U10PrecColumn), dt740_097.U10PrecColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' The setter writes only U10PrecColumn; U10 is unaffected even though the names
                ' differ by a suffix.
                SetField(Me(dt740_097.U10PrecColumn), Value, dt740_097.U10PrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U10Prec(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_097.U10PrecColumn), dt740_097.U10PrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' U11 reads and writes its own column; the getter's result comes entirely from
        ''' GetFieldlong.
        ''' </summary>
        Public Property U11 As Long
            Get
                Return GetFieldlong(Me(dt740_097.U11Column), dt740_097.U11Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_097.U11Column), Value, dt740_097.U11Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U11(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_097.U11Column), dt740_097.U11Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' U11Prec closes the run of numbered amounts before the first text field.
        ''' </summary>
        Public Property U11Prec As Long
            Get
                Return GetFieldlong(Me(dt740_097.U11PrecColumn), dt740_097.U11PrecColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_097.U11PrecColumn), Value, dt740_097.U11PrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U11Prec(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_097.U11PrecColumn), dt740_097.U11PrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is a text field read with GetFieldString and written with the same SetField as
        ''' the amounts. It has no overload taking bolNegative, because that switch exists only
        ''' for the Long readers.
        ''' </summary>
        Public Property RettCredito As String
            Get
                ' GetFieldString gets the cell value and the column name but no flag. What it
                ' returns for a DBNull cell is decided inside that helper, not here.
                Return GetFieldString(Me(dt740_097.RettCreditoColumn), dt740_097.RettCreditoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' VB binds this call to whichever SetField overload accepts a String, so text and
                ' amount writes share a method name but may take different overloads.
                SetField(Me(dt740_097.RettCreditoColumn), Value, dt740_097.RettCreditoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' U12 resumes the Long pairs after the text field and is followed by U12daF24 and
        ''' U12NoF24, each in its own column.
        ''' </summary>
        Public Property U12 As Long
            Get
                Return GetFieldlong(Me(dt740_097.U12Column), dt740_097.U12Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_097.U12Column), Value, dt740_097.U12Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U12(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_097.U12Column), dt740_097.U12Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' U12daF24 and U12NoF24 are stored separately, and this row does not check that they add
        ''' up to U12 or to anything else.
        ''' </summary>
        Public Property U12daF24 As Long
            Get
                Return GetFieldlong(Me(dt740_097.U12daF24Column), dt740_097.U12daF24Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_097.U12daF24Column), Value, dt740_097.U12daF24Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U12daF24(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_097.U12daF24Column), dt740_097.U12daF24Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S11DiCuiIres uses the same pattern despite its different prefix; the property name and
        ''' column name match, as everywhere in this row.
        ''' </summary>
        Public Property S11DiCuiIres As Long
            Get
                Return GetFieldlong(Me(dt740_097.S11DiCuiIresColumn), dt740_097.S11DiCuiIresColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_097.S11DiCuiIresColumn), Value, dt740_097.S11DiCuiIresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S11DiCuiIres(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_097.S11DiCuiIresColumn), dt740_097.S11DiCuiIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' U12NoF24 keeps the standard pair, so its flagged reader is also available.
        ''' </summary>
        Public Property U12NoF24 As Long
            Get
                Return GetFieldlong(Me(dt740_097.U12NoF24Column), dt740_097.U12NoF24Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_097.U12NoF24Column), Value, dt740_097.U12NoF24Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property U12NoF24(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_097.U12NoF24Column), dt740_097.U12NoF24Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like RettCredito, this is a string field with a single readable and writable form
        ''' and no flagged reader.
        ''' </summary>
        Public Property NoTrasfF24 As String
            Get
                ' The getter hands any conversion of the stored object to GetFieldString, as
                ' RettCredito does.
                Return GetFieldString(Me(dt740_097.NoTrasfF24Column), dt740_097.NoTrasfF24Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' A String value goes to SetField unchanged, so how an empty or Nothing value is
                ' stored depends on that helper.
                SetField(Me(dt740_097.NoTrasfF24Column), Value, dt740_097.NoTrasfF24Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Unlike the other amounts, U17DiCuic1 offers only the stored-value form. A flagged
        ''' reader for it would be another read-only overload passing bolNegative to
        ''' GetFieldlong, like the rest.
        ''' </summary>
        Public Property U17DiCuic1 As Long
            Get
                ' Writing row.U17DiCuic1(True) does not compile here, because no overload takes an
                ' argument and a Long result cannot be indexed.
                Return GetFieldlong(Me(dt740_097.U17DiCuic1Column), dt740_097.U17DiCuic1Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' The setter is the only way this class writes U17DiCuic1, and it passes old
                ' value, new value and column name like every other setter.
                SetField(Me(dt740_097.U17DiCuic1Column), Value, dt740_097.U17DiCuic1Column.ColumnName)
            End Set
        End Property

#End Region ' Typed properties


#End Region ' properties


    End Class

End Class
