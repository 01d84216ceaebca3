Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_119
    Inherits DataSetBase

    Partial Public Class _740_119Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each Int64 field is exposed as a pair: this read-write property and a read-only
        ''' overload taking bolNegative. VB tells them apart only by the parameter list, so
        ''' callers choose a form by passing or omitting the argument.
        ''' </summary>
        Public Property S347SpeSanRat() As Int64
            Get
                ' The row value and the column name are passed together to the base helper.
                ' When copying this pattern, keep both pointing at the same column, or one
                ' column is read while another is named.
                Return GetFieldlong(Item(dt740_119.S347SpeSanRatColumn), dt740_119.S347SpeSanRatColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                ' Writes go through the base SetField, the same call used by every setter in
                ' this row, so all fields are written the same way.
                SetField(Item(dt740_119.S347SpeSanRatColumn), value, dt740_119.S347SpeSanRatColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload has no setter, so storing a value always goes through the plain
        ''' property above. The flag is handed to GetFieldlong unchanged.
        ''' </summary>
        Public ReadOnly Property S347SpeSanRat(ByVal bolNegative As Boolean) As Int64
            Get
                ' Only the third argument differs from the plain getter above. The cell, column
                ' and name are the same, so S347SpeSanRat and S347SpeSanRat(True) read one stored
                ' value and can differ only in what GetFieldlong does with the flag.
                Return GetFieldlong(Item(dt740_119.S347SpeSanRatColumn), dt740_119.S347SpeSanRatColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String fields such as the codes, periods and year have no bolNegative overload; only
        ''' the Int64 amounts do.
        ''' </summary>
        Public Property S491CodZES() As String
            Get
                ' Item with a DataColumn argument returns a null cell as DBNull.Value, not
                ' Nothing, so GetFieldString decides what an empty cell becomes as a string. Item
                ' also throws if the column object does not belong to this row's table.
                Return GetFieldString(Item(dt740_119.S491CodZESColumn), dt740_119.S491CodZESColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Item returns the cell's current value, not the cell itself. So the only argument
                ' here that names the target column is the ColumnName string, and it must match
                ' the column passed to Item.
                SetField(Item(dt740_119.S491CodZESColumn), value, dt740_119.S491CodZESColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The ZES entries come in numbered groups, S491, S492 and S494, each with its own code
        ''' column. Nothing in this row links a code to its period or amount, so the code that fills
        ''' a group keeps it consistent.
        ''' </summary>
        Public Property S491PerImp() As String
            Get
                Return GetFieldString(Item(dt740_119.S491PerImpColumn), dt740_119.S491PerImpColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The text is passed on as received, including Nothing or an empty string. Whether
                ' either is stored as DBNull is decided inside SetField, not here.
                SetField(Item(dt740_119.S491PerImpColumn), value, dt740_119.S491PerImpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Int64 and Long are the same type in VB. These amounts can be assigned to and from the
        ''' Long properties of this same row class, such as S36Ceduto, without conversion.
        ''' </summary>
        Public Property S491Reddito() As Int64
            Get
                ' The Long getters such as S36Ceduto pass False explicitly, but this call leaves
                ' the flag out. Its treatment of negatives is therefore whatever GetFieldlong does
                ' for a two-argument call. Check the base class before assuming the two forms read
                ' alike.
                Return GetFieldlong(Item(dt740_119.S491RedditoColumn), dt740_119.S491RedditoColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                ' No flag is given on writes, so a negative amount is stored as it is. Any sign
                ' handling happens only when the value is read back through GetFieldlong.
                SetField(Item(dt740_119.S491RedditoColumn), value, dt740_119.S491RedditoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB picks the overload by its argument list. S491Reddito(False) binds here even when it
        ''' would return the same value as the plain property, and an assignment to
        ''' S491Reddito(False) does not compile because this form has no setter.
        ''' </summary>
        Public ReadOnly Property S491Reddito(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Item(dt740_119.S491RedditoColumn), dt740_119.S491RedditoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S492 repeats the S491 layout column for column. A change to the access pattern, such as
        ''' a new type or an extra flag, must be made in each group by hand.
        ''' </summary>
        Public Property S492CodZES() As String
            Get
                Return GetFieldString(Item(dt740_119.S492CodZESColumn), dt740_119.S492CodZESColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Item(dt740_119.S492CodZESColumn), value, dt740_119.S492CodZESColumn.ColumnName)
            End Set
        End Property

        Public Property S492PerImp() As String
            Get
                Return GetFieldString(Item(dt740_119.S492PerImpColumn), dt740_119.S492PerImpColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Item(dt740_119.S492PerImpColumn), value, dt740_119.S492PerImpColumn.ColumnName)
            End Set
        End Property

        Public Property S492Reddito() As Int64
            Get
                Return GetFieldlong(Item(dt740_119.S492RedditoColumn), dt740_119.S492RedditoColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Item(dt740_119.S492RedditoColumn), value, dt740_119.S492RedditoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S492Reddito(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Item(dt740_119.S492RedditoColumn), dt740_119.S492RedditoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S6c9, S7c9 and S6c10 to S6c12 follow the same read-write plus bolNegative pair as
        ''' the other amounts.
        ''' </summary>
        Public Property S6c9() As Int64
            Get
                ' The column appears twice on every get, set and overload line: once in Item and
                ' once as the ColumnName source. When copying S6c9 to make S7c9 or a new field,
                ' change all six references, or reads and writes will split between columns.
                Return GetFieldlong(Item(dt740_119.S6c9Column), dt740_119.S6c9Column.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Item(dt740_119.S6c9Column), value, dt740_119.S6c9Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S6c9(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Item(dt740_119.S6c9Column), dt740_119.S6c9Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S7c9() As Int64
            Get
                ' A null S7c9 cell reaches GetFieldlong as DBNull.Value. Whether the property then
                ' yields zero or throws is decided in the base helper, not by this getter.
                Return GetFieldlong(Item(dt740_119.S7c9Column), dt740_119.S7c9Column.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Item(dt740_119.S7c9Column), value, dt740_119.S7c9Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S7c9(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Item(dt740_119.S7c9Column), dt740_119.S7c9Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S347Unificato is a column of its own. It is not computed from S347SpeSanRat here; it
        ''' holds whatever was last set.
        ''' </summary>
        Public Property S347Unificato() As Int64
            Get
                Return GetFieldlong(Item(dt740_119.S347UnificatoColumn), dt740_119.S347UnificatoColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Item(dt740_119.S347UnificatoColumn), value, dt740_119.S347UnificatoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S347Unificato(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Item(dt740_119.S347UnificatoColumn), dt740_119.S347UnificatoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S494CodZES() As String
            Get
                ' A code of any length or content passes through unchanged. Checks on code values
                ' must happen before the setter is called or inside SetField.
                Return GetFieldString(Item(dt740_119.S494CodZESColumn), dt740_119.S494CodZESColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Item(dt740_119.S494CodZESColumn), value, dt740_119.S494CodZESColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The year is held as a String like the codes, so any numeric check or comparison is
        ''' left to the caller.
        ''' </summary>
        Public Property S494Anno() As String
            Get
                ' An unset year comes through Item as DBNull.Value, so what it reads as depends on
                ' GetFieldString. Test against that result rather than assuming Nothing or an
                ' empty string.
                Return GetFieldString(Item(dt740_119.S494AnnoColumn), dt740_119.S494AnnoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Item(dt740_119.S494AnnoColumn), value, dt740_119.S494AnnoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' S494Importo1 to S494Importo7 are separate columns with identical access code. Adding
        ''' another would need a matching column property on _740_119DataTable, because each
        ''' accessor names its column at compile time.
        ''' </summary>
        Public Property S494Importo1() As Int64
            Get
                ' Item with only a column returns the proposed value while the row is between
                ' BeginEdit and EndEdit, and the current value otherwise. A getter called during
                ' an edit therefore sees values written by the setters but not yet committed.
                Return GetFieldlong(Item(dt740_119.S494Importo1Column), dt740_119.S494Importo1Column.ColumnName)
            End Get
            Set(ByVal value As Int64)
                ' Each setter writes only its own column, so filling S494Importo1 to S494Importo7
                ' takes seven separate SetField calls. If one throws, the earlier writes stay in
                ' the row unless the caller cancels the edit.
                SetField(Item(dt740_119.S494Importo1Column), value, dt740_119.S494Importo1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S494Importo1(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Item(dt740_119.S494Importo1Column), dt740_119.S494Importo1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S494Importo2() As Int64
            Get
                Return GetFieldlong(Item(dt740_119.S494Importo2Column), dt740_119.S494Importo2Column.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Item(dt740_119.S494Importo2Column), value, dt740_119.S494Importo2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S494Importo2(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Item(dt740_119.S494Importo2Column), dt740_119.S494Importo2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S494Importo3() As Int64
            Get
                Return GetFieldlong(Item(dt740_119.S494Importo3Column), dt740_119.S494Importo3Column.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Item(dt740_119.S494Importo3Column), value, dt740_119.S494Importo3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S494Importo3(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Item(dt740_119.S494Importo3Column), dt740_119.S494Importo3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S494Importo4() As Int64
            Get
                Return GetFieldlong(Item(dt740_119.S494Importo4Column), dt740_119.S494Importo4Column.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Item(dt740_119.S494Importo4Column), value, dt740_119.S494Importo4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S494Importo4(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Item(dt740_119.S494Importo4Column), dt740_119.S494Importo4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S494Importo5() As Int64
            Get
                Return GetFieldlong(Item(dt740_119.S494Importo5Column), dt740_119.S494Importo5Column.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Item(dt740_119.S494Importo5Column), value, dt740_119.S494Importo5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S494Importo5(ByVal bolNegative As Boolean) As Int64
            Get
                ' Apart from the digit in the column name, the seven Importo overloads are
                ' identical. Reading S494Importo5(True) touches only the S494Importo5 column,
                ' never its neighbours.
                Return GetFieldlong(Item(dt740_119.S494Importo5Column), dt740_119.S494Importo5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S494Importo6() As Int64
            Get
                Return GetFieldlong(Item(dt740_119.S494Importo6Column), dt740_119.S494Importo6Column.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Item(dt740_119.S494Importo6Column), value, dt740_119.S494Importo6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S494Importo6(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Item(dt740_119.S494Importo6Column), dt740_119.S494Importo6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S494Importo7() As Int64
            Get
                Return GetFieldlong(Item(dt740_119.S494Importo7Column), dt740_119.S494Importo7Column.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Item(dt740_119.S494Importo7Column), value, dt740_119.S494Importo7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S494Importo7(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Item(dt740_119.S494Importo7Column), dt740_119.S494Importo7Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S495_RecAtt and S495_Totale are stored independently. This row does not derive the
        ''' total from any other field.
        ''' </summary>
        Public Property S495_RecAtt() As Int64
            Get
                ' S495_RecAtt is read and written independently of the S494 amounts, so a change
                ' to any S494Importo value leaves this column as it was.
                Return GetFieldlong(Item(dt740_119.S495_RecAttColumn), dt740_119.S495_RecAttColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Item(dt740_119.S495_RecAttColumn), value, dt740_119.S495_RecAttColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S495_RecAtt(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Item(dt740_119.S495_RecAttColumn), dt740_119.S495_RecAttColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S495_Totale() As Int64
            Get
                ' A caller that needs S495_Totale to match the S495 parts has to recompute it and
                ' set it. This getter only reflects the last value written to this column.
                Return GetFieldlong(Item(dt740_119.S495_TotaleColumn), dt740_119.S495_TotaleColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Item(dt740_119.S495_TotaleColumn), value, dt740_119.S495_TotaleColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S495_Totale(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Item(dt740_119.S495_TotaleColumn), dt740_119.S495_TotaleColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S6c10() As Int64
            Get
                ' S6c10 to S6c12 are declared after the S495 pair rather than next to S6c9.
                ' Declaration order has no effect, since each property addresses its column
                ' directly.
                Return GetFieldlong(Item(dt740_119.S6c10Column), dt740_119.S6c10Column.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Item(dt740_119.S6c10Column), value, dt740_119.S6c10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S6c10(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Item(dt740_119.S6c10Column), dt740_119.S6c10Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S6c10A is a separate column, not an overload of S6c10. Passing a Boolean to S6c10
        ''' still reads the S6c10 column.
        ''' </summary>
        Public Property S6c10A() As Int64
            Get
                Return GetFieldlong(Item(dt740_119.S6c10AColumn), dt740_119.S6c10AColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Item(dt740_119.S6c10AColumn), value, dt740_119.S6c10AColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S6c10A(ByVal bolNegative As Boolean) As Int64
            Get
                ' S6c10A(True) and S6c10(True) read different columns. Because both names exist,
                ' an edit that drops the A still compiles and quietly moves reads to S6c10.
                Return GetFieldlong(Item(dt740_119.S6c10AColumn), dt740_119.S6c10AColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S6c11() As Int64
            Get
                Return GetFieldlong(Item(dt740_119.S6c11Column), dt740_119.S6c11Column.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Item(dt740_119.S6c11Column), value, dt740_119.S6c11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S6c11(ByVal bolNegative As Boolean) As Int64
            Get
                ' Like every overload here, this one reads through Item without a DataRowVersion.
                ' On a row that has been deleted, that read raises DeletedRowInaccessibleException
                ' instead of returning a value.
                Return GetFieldlong(Item(dt740_119.S6c11Column), dt740_119.S6c11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S6c12() As Int64
            Get
                Return GetFieldlong(Item(dt740_119.S6c12Column), dt740_119.S6c12Column.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Item(dt740_119.S6c12Column), value, dt740_119.S6c12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S6c12(ByVal bolNegative As Boolean) As Int64
            Get
                ' This is the last of the flagged readers in this file. Every Int64 property above
                ' has one, and no String property does, so a new amount field should add both the
                ' read-write form and this read-only form.
                Return GetFieldlong(Item(dt740_119.S6c12Column), dt740_119.S6c12Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
