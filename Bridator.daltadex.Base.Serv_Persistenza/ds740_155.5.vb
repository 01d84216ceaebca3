' Typed accessors for the columns of a 740_155 row inside the ds740_155 data set, built on the
' DataRowBase helpers. Every Decimal column has two properties: a plain one, and an overload that
' takes bolNegative and passes it only to the getter. Each getter reads the raw value through the
' row indexer with the column object from dt740_155, then lets GetFieldDec or GetFieldShort turn
' it into a typed value. Each setter hands the current value, the new value and the column name to
' SetField. The Int16 Calc_B_* setters first check the value against the allowed set "0|1", show a
' message box if it fails, and then store it anyway.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds740_155
    Inherits DataSetBase

    Partial Public Class _740_155Row
        Inherits DataRowBase


        ''' <summary>
        ''' Plain accessor for B_Imp_09. The getter and setter both find the field through
        ''' dt740_155.B_Imp_09Column, so the property stays tied to that column object and not to a
        ''' position in the row.
        ''' </summary>
        Public Property B_Imp_09() As Decimal
            Get
                ' Me(column) is the DataRow indexer, so a null field reaches GetFieldDec as
                ' DBNull.Value. Turning it into a Decimal is done there, with the column name
                ' passed alongside the raw value.
                Return MyBase.GetFieldDec(Me(dt740_155.B_Imp_09Column), dt740_155.B_Imp_09Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                ' SetField gets the field's current value before the new one, so the base class
                ' sees both old and new value for this column in a single call.
                MyBase.SetField(Me(dt740_155.B_Imp_09Column), Value, dt740_155.B_Imp_09Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' An overload on the same column as the plain B_Imp_09, so a value written through one
        ''' form is read back by the other. The flag only changes how the value is read.
        ''' </summary>
        Public Property B_Imp_09(ByVal bolNegative As Boolean) As Decimal
            Get
                ' bolNegative is passed unchanged as the third argument to GetFieldDec; what it
                ' does to the returned Decimal is decided in that method.
                Return MyBase.GetFieldDec(Me(dt740_155.B_Imp_09Column), dt740_155.B_Imp_09Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Decimal)
                ' The setter ignores bolNegative and makes the same SetField call as the plain
                ' property, so callers can assign through either form with the same result.
                MyBase.SetField(Me(dt740_155.B_Imp_09Column), Value, dt740_155.B_Imp_09Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' B_Imp_10 follows the same two-property pattern on its own column. Only the column
        ''' reference differs from B_Imp_09.
        ''' </summary>
        Public Property B_Imp_10() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_155.B_Imp_10Column), dt740_155.B_Imp_10Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_155.B_Imp_10Column), Value, dt740_155.B_Imp_10Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The bolNegative overload for B_Imp_10. It forwards the flag on read and ignores it on
        ''' write.
        ''' </summary>
        Public Property B_Imp_10(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_155.B_Imp_10Column), dt740_155.B_Imp_10Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_155.B_Imp_10Column), Value, dt740_155.B_Imp_10Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' B_Imp_11 uses the same pattern. If a column is renamed in dt740_155, both overloads and
        ''' the name string passed to the base helpers must change together.
        ''' </summary>
        Public Property B_Imp_11() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_155.B_Imp_11Column), dt740_155.B_Imp_11Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_155.B_Imp_11Column), Value, dt740_155.B_Imp_11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-side overload for B_Imp_11. The setter writes exactly what the plain property
        ''' writes.
        ''' </summary>
        Public Property B_Imp_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_155.B_Imp_11Column), dt740_155.B_Imp_11Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_155.B_Imp_11Column), Value, dt740_155.B_Imp_11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' B_Plus_11 starts a run of Decimal columns (B_Plus_11 to B_Plus_15) that all use the same
        ''' getter and setter pair.
        ''' </summary>
        Public Property B_Plus_11() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_155.B_Plus_11Column), dt740_155.B_Plus_11Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_155.B_Plus_11Column), Value, dt740_155.B_Plus_11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag variant for B_Plus_11. As elsewhere, bolNegative has no effect on assignment.
        ''' </summary>
        Public Property B_Plus_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_155.B_Plus_11Column), dt740_155.B_Plus_11Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_155.B_Plus_11Column), Value, dt740_155.B_Plus_11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' B_Plus_12 accessor. The column name passed to GetFieldDec and SetField comes from the
        ''' same column object as the indexer, so the two cannot drift apart.
        ''' </summary>
        Public Property B_Plus_12() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_155.B_Plus_12Column), dt740_155.B_Plus_12Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_155.B_Plus_12Column), Value, dt740_155.B_Plus_12Column.ColumnName)
            End Set
        End Property

        Public Property B_Plus_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_155.B_Plus_12Column), dt740_155.B_Plus_12Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_155.B_Plus_12Column), Value, dt740_155.B_Plus_12Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' B_Plus_13 accessor, identical in structure to the other B_Plus properties.
        ''' </summary>
        Public Property B_Plus_13() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_155.B_Plus_13Column), dt740_155.B_Plus_13Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_155.B_Plus_13Column), Value, dt740_155.B_Plus_13Column.ColumnName)
            End Set
        End Property

        Public Property B_Plus_13(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_155.B_Plus_13Column), dt740_155.B_Plus_13Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_155.B_Plus_13Column), Value, dt740_155.B_Plus_13Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' B_Plus_14 accessor. Reads go through GetFieldDec and writes through SetField with the
        ''' old value first.
        ''' </summary>
        Public Property B_Plus_14() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_155.B_Plus_14Column), dt740_155.B_Plus_14Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_155.B_Plus_14Column), Value, dt740_155.B_Plus_14Column.ColumnName)
            End Set
        End Property

        Public Property B_Plus_14(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_155.B_Plus_14Column), dt740_155.B_Plus_14Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_155.B_Plus_14Column), Value, dt740_155.B_Plus_14Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' B_Plus_15 is the last Decimal column before the first Int16 Calc_B_* flag column.
        ''' </summary>
        Public Property B_Plus_15() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_155.B_Plus_15Column), dt740_155.B_Plus_15Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_155.B_Plus_15Column), Value, dt740_155.B_Plus_15Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The bolNegative overload for B_Plus_15. Writing through it stores the value unchanged.
        ''' </summary>
        Public Property B_Plus_15(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_155.B_Plus_15Column), dt740_155.B_Plus_15Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_155.B_Plus_15Column), Value, dt740_155.B_Plus_15Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Calc_B_07 is read with GetFieldShort instead of GetFieldDec. Unlike the Decimal columns
        ''' it has no bolNegative overload.
        ''' </summary>
        Public Property Calc_B_07() As System.Int16
            Get
                Return MyBase.GetFieldShort(Me(dt740_155.Calc_B_07Column), dt740_155.Calc_B_07Column.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' The check is a substring test on the text "0|1", not a list lookup. For example,
                ' 1 becomes "1", which is found, so there is no message. 2 becomes "2" and 10
                ' becomes "10"; neither occurs in "0|1", so the box appears. -1 becomes "-1",
                ' which is also absent. No Int16 other than 0 and 1 has text that occurs in "0|1".
                If Not ("0|1").Contains(Value.ToString) Then MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_B_07 della tabella 740_155", Value.ToString))
                ' SetField runs whether or not the message was shown. MsgBox is modal, so for a
                ' rejected value the write happens only after the user closes the dialog, and the
                ' out-of-range value is still stored.
                MyBase.SetField(Me(dt740_155.Calc_B_07Column), Value, dt740_155.Calc_B_07Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' B_07_11 is a plain Decimal column with the usual pair of properties. Nothing here checks
        ''' or depends on Calc_B_07.
        ''' </summary>
        Public Property B_07_11() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_155.B_07_11Column), dt740_155.B_07_11Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_155.B_07_11Column), Value, dt740_155.B_07_11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag overload for B_07_11. It reads through GetFieldDec with bolNegative and writes the
        ''' same way as the plain property.
        ''' </summary>
        Public Property B_07_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_155.B_07_11Column), dt740_155.B_07_11Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_155.B_07_11Column), Value, dt740_155.B_07_11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Calc_B_08 repeats the Int16 pattern: GetFieldShort on read, and the "0|1" check before
        ''' SetField on write.
        ''' </summary>
        Public Property Calc_B_08() As System.Int16
            Get
                Return MyBase.GetFieldShort(Me(dt740_155.Calc_B_08Column), dt740_155.Calc_B_08Column.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' The same substring test as Calc_B_07. Only the column name in the message
                ' changes, so the user can tell which column received the value.
                If Not ("0|1").Contains(Value.ToString) Then MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_B_08 della tabella 740_155", Value.ToString))
                ' The value is stored even after a failed check, exactly as for Calc_B_07.
                MyBase.SetField(Me(dt740_155.Calc_B_08Column), Value, dt740_155.Calc_B_08Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' B_08_11 accessor. Reads go through GetFieldDec and writes through SetField.
        ''' </summary>
        Public Property B_08_11() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_155.B_08_11Column), dt740_155.B_08_11Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_155.B_08_11Column), Value, dt740_155.B_08_11Column.ColumnName)
            End Set
        End Property

        Public Property B_08_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_155.B_08_11Column), dt740_155.B_08_11Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_155.B_08_11Column), Value, dt740_155.B_08_11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' B_08_12 accessor. Its two overloads share one column, like every Decimal pair in this
        ''' class.
        ''' </summary>
        Public Property B_08_12() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_155.B_08_12Column), dt740_155.B_08_12Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_155.B_08_12Column), Value, dt740_155.B_08_12Column.ColumnName)
            End Set
        End Property

        Public Property B_08_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_155.B_08_12Column), dt740_155.B_08_12Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_155.B_08_12Column), Value, dt740_155.B_08_12Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Calc_B_09 accessor. It is read as Int16 and checked on write against "0|1".
        ''' </summary>
        Public Property Calc_B_09() As System.Int16
            Get
                Return MyBase.GetFieldShort(Me(dt740_155.Calc_B_09Column), dt740_155.Calc_B_09Column.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' A value such as 5 gives "5", which is not in "0|1", so the message names
                ' Calc_B_09 and the value 5 before the write goes ahead.
                If Not ("0|1").Contains(Value.ToString) Then MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_B_09 della tabella 740_155", Value.ToString))
                ' The write is not made conditional on the check above.
                MyBase.SetField(Me(dt740_155.Calc_B_09Column), Value, dt740_155.Calc_B_09Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' B_09_11 accessor, following the Decimal pattern.
        ''' </summary>
        Public Property B_09_11() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_155.B_09_11Column), dt740_155.B_09_11Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_155.B_09_11Column), Value, dt740_155.B_09_11Column.ColumnName)
            End Set
        End Property

        Public Property B_09_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_155.B_09_11Column), dt740_155.B_09_11Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_155.B_09_11Column), Value, dt740_155.B_09_11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' B_09_12 accessor. bolNegative, where given, only affects reads.
        ''' </summary>
        Public Property B_09_12() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_155.B_09_12Column), dt740_155.B_09_12Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_155.B_09_12Column), Value, dt740_155.B_09_12Column.ColumnName)
            End Set
        End Property

        Public Property B_09_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_155.B_09_12Column), dt740_155.B_09_12Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_155.B_09_12Column), Value, dt740_155.B_09_12Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' B_09_13 accessor. It reads and writes through the B_09_13Column object.
        ''' </summary>
        Public Property B_09_13() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_155.B_09_13Column), dt740_155.B_09_13Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_155.B_09_13Column), Value, dt740_155.B_09_13Column.ColumnName)
            End Set
        End Property

        Public Property B_09_13(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_155.B_09_13Column), dt740_155.B_09_13Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_155.B_09_13Column), Value, dt740_155.B_09_13Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Calc_B_10 is another Int16 column read with GetFieldShort and checked against "0|1" on
        ''' assignment.
        ''' </summary>
        Public Property Calc_B_10() As System.Int16
            Get
                Return MyBase.GetFieldShort(Me(dt740_155.Calc_B_10Column), dt740_155.Calc_B_10Column.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' The same substring test. For example, 0 gives "0", which is found, so the value
                ' is stored silently.
                If Not ("0|1").Contains(Value.ToString) Then MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_B_10 della tabella 740_155", Value.ToString))
                ' SetField receives the current field value and the new Int16, whether or not the
                ' message was shown.
                MyBase.SetField(Me(dt740_155.Calc_B_10Column), Value, dt740_155.Calc_B_10Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' B_10_11 accessor. It has the plain and bolNegative forms on one column.
        ''' </summary>
        Public Property B_10_11() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_155.B_10_11Column), dt740_155.B_10_11Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_155.B_10_11Column), Value, dt740_155.B_10_11Column.ColumnName)
            End Set
        End Property

        Public Property B_10_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_155.B_10_11Column), dt740_155.B_10_11Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_155.B_10_11Column), Value, dt740_155.B_10_11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' B_10_12 accessor, identical in shape to B_10_11.
        ''' </summary>
        Public Property B_10_12() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_155.B_10_12Column), dt740_155.B_10_12Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_155.B_10_12Column), Value, dt740_155.B_10_12Column.ColumnName)
            End Set
        End Property

        Public Property B_10_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_155.B_10_12Column), dt740_155.B_10_12Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_155.B_10_12Column), Value, dt740_155.B_10_12Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' B_10_13 accessor. Writes through either overload land on the same field.
        ''' </summary>
        Public Property B_10_13() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_155.B_10_13Column), dt740_155.B_10_13Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_155.B_10_13Column), Value, dt740_155.B_10_13Column.ColumnName)
            End Set
        End Property

        Public Property B_10_13(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_155.B_10_13Column), dt740_155.B_10_13Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_155.B_10_13Column), Value, dt740_155.B_10_13Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' B_10_14 is the last Decimal column here and uses the same GetFieldDec and SetField pair.
        ''' </summary>
        Public Property B_10_14() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_155.B_10_14Column), dt740_155.B_10_14Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_155.B_10_14Column), Value, dt740_155.B_10_14Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag overload for B_10_14. It forwards bolNegative on read and ignores it on write.
        ''' </summary>
        Public Property B_10_14(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_155.B_10_14Column), dt740_155.B_10_14Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_155.B_10_14Column), Value, dt740_155.B_10_14Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Calc_B_11 is the last property of the row class. It is an Int16 read with GetFieldShort
        ''' and checked on write like the other Calc_B_* columns.
        ''' </summary>
        Public Property Calc_B_11() As System.Int16
            Get
                Return MyBase.GetFieldShort(Me(dt740_155.Calc_B_11Column), dt740_155.Calc_B_11Column.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' The message names Calc_B_11 and the table 740_155. Any Int16 other than 0 or 1
                ' triggers it, because its text does not occur in "0|1".
                If Not ("0|1").Contains(Value.ToString) Then MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_B_11 della tabella 740_155", Value.ToString))
                ' The value is stored after the check whatever its outcome, so Calc_B_11 can hold
                ' values outside 0 and 1.
                MyBase.SetField(Me(dt740_155.Calc_B_11Column), Value, dt740_155.Calc_B_11Column.ColumnName)
            End Set
        End Property

    End Class

End Class
