Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_058

    Inherits DataSetBase

    Partial Public Class _740_058Row
        Inherits DataRowBase

        ''' <summary>
        ''' Amounts on this row are typed Long, so they carry whole numbers only and a fractional
        ''' amount cannot be stored through these setters. Each amount has a read/write property
        ''' plus a read-only overload of the same name that takes bolNegative.
        ''' </summary>
        Public Property LM40c16_Calc() As Long
            Get
                ' The plain getter always passes False, so LM40c16_Calc and LM40c16_Calc(False)
                ' return the same value; for a stored 1500 both give 1500. The column is given
                ' twice, as the DataColumn read through Me(...) and as its ColumnName string. Both
                ' come from the same Column property, so they stay in step when a column is
                ' renamed.
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM40c16_CalcColumn), dt740_058.LM40c16_CalcColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writes go only through this setter, which takes no bolNegative argument, so the
                ' flag affects reads alone. The setter passes only its own column, and the same
                ' holds for every setter below.
                MyBase.SetField(Of Long)(Me(Me.dt740_058.LM40c16_CalcColumn), value, dt740_058.LM40c16_CalcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload is ReadOnly, so assigning to LM40c16_Calc(True) does not compile. Callers
        ''' choose it by passing the Boolean, and it hands that flag unchanged to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property LM40c16_Calc(ByVal bolNegative As Boolean) As Long
            Get
                ' The getter hands GetFieldlong the value read through Me(...), the column name
                ' and the caller's flag, and does nothing else with them. So for a stored 1500,
                ' any difference between LM40c16_Calc(True) and LM40c16_Calc(False) can only come
                ' from how GetFieldlong treats the flag.
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM40c16_CalcColumn), dt740_058.LM40c16_CalcColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' From column 17 on, each column has a _Man and a _Calc property bound to separate table
        ''' columns, and each setter writes only its own column. Column 16 has only the _Calc form
        ''' on this row.
        ''' </summary>
        Public Property LM40c17_Man() As Long
            Get
                ' LM40c17_Man reads LM40c17_ManColumn alone. Nothing here falls back to
                ' LM40c17_Calc, so a caller that wants one value or the other must read both
                ' properties and choose between them itself.
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM40c17_ManColumn), dt740_058.LM40c17_ManColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writing LM40c17_Man leaves LM40c17_Calc as it was. With _Calc at 150, setting
                ' _Man to 200 makes the two properties read 200 and 150.
                MyBase.SetField(Of Long)(Me(Me.dt740_058.LM40c17_ManColumn), value, dt740_058.LM40c17_ManColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Boolean overload shares its name with the read/write property. So
        ''' row.LM40c17_Man(True) binds here by its argument, while an assignment such as
        ''' row.LM40c17_Man = x can bind only to the parameterless form.
        ''' </summary>
        Public ReadOnly Property LM40c17_Man(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM40c17_ManColumn), dt740_058.LM40c17_ManColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The _Calc pair for column 17 names LM40c17_CalcColumn in all six references across its
        ''' getter, setter and overload. A new column added by copying this block needs each of the
        ''' six changed, or reads and writes will land on different columns.
        ''' </summary>
        Public Property LM40c17_Calc() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM40c17_CalcColumn), dt740_058.LM40c17_CalcColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The first argument to SetField is the column's current value, read through
                ' Me(...) before the write, not the DataColumn itself. SetField therefore receives
                ' the old value, the new value and the column name together.
                MyBase.SetField(Of Long)(Me(Me.dt740_058.LM40c17_CalcColumn), value, dt740_058.LM40c17_CalcColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LM40c17_Calc(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is passed per call and is not kept on the row. Reading
                ' LM40c17_Calc(True) and then LM40c17_Calc reads first with True and then with
                ' False.
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM40c17_CalcColumn), dt740_058.LM40c17_CalcColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' On this row LM40c18 and LM40c19 have only the _Man form; no LM40c18_Calc or LM40c19_Calc
        ''' property is declared. Code that expects a _Calc for every column from 17 on will not
        ''' find one for these two.
        ''' </summary>
        Public Property LM40c18_Man() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM40c18_ManColumn), dt740_058.LM40c18_ManColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_058.LM40c18_ManColumn), value, dt740_058.LM40c18_ManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LM40c18_Man(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM40c18_ManColumn), dt740_058.LM40c18_ManColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' LM40c19_Man uses the same single-property layout as column 18. The _Man and _Calc pairs
        ''' start again with column 20.
        ''' </summary>
        Public Property LM40c19_Man() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM40c19_ManColumn), dt740_058.LM40c19_ManColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_058.LM40c19_ManColumn), value, dt740_058.LM40c19_ManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LM40c19_Man(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM40c19_ManColumn), dt740_058.LM40c19_ManColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LM40c20_Man() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM40c20_ManColumn), dt740_058.LM40c20_ManColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_058.LM40c20_ManColumn), value, dt740_058.LM40c20_ManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LM40c20_Man(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM40c20_ManColumn), dt740_058.LM40c20_ManColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' LM40c20_Calc writes LM40c20_CalcColumn alone. A value set here, say 320, is not copied
        ''' into LM40c20_Man, which keeps its own value.
        ''' </summary>
        Public Property LM40c20_Calc() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM40c20_CalcColumn), dt740_058.LM40c20_CalcColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_058.LM40c20_CalcColumn), value, dt740_058.LM40c20_CalcColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LM40c20_Calc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM40c20_CalcColumn), dt740_058.LM40c20_CalcColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LM40c21_Man() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM40c21_ManColumn), dt740_058.LM40c21_ManColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' LM40c21_Man and LM40c21_Calc can hold different amounts at the same time, for
                ' example 0 and 500. No property on this row picks one of them or combines the
                ' two.
                MyBase.SetField(Of Long)(Me(Me.dt740_058.LM40c21_ManColumn), value, dt740_058.LM40c21_ManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LM40c21_Man(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM40c21_ManColumn), dt740_058.LM40c21_ManColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LM40c21_Calc() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM40c21_CalcColumn), dt740_058.LM40c21_CalcColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_058.LM40c21_CalcColumn), value, dt740_058.LM40c21_CalcColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LM40c21_Calc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM40c21_CalcColumn), dt740_058.LM40c21_CalcColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LM40c22_Man() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM40c22_ManColumn), dt740_058.LM40c22_ManColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter for column 22 follows the same pattern as the others: the current
                ' value, the new Long and the column name go to SetField, with no check on range
                ' or sign beforehand.
                MyBase.SetField(Of Long)(Me(Me.dt740_058.LM40c22_ManColumn), value, dt740_058.LM40c22_ManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LM40c22_Man(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM40c22_ManColumn), dt740_058.LM40c22_ManColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LM40c22_Calc() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM40c22_CalcColumn), dt740_058.LM40c22_CalcColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_058.LM40c22_CalcColumn), value, dt740_058.LM40c22_CalcColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LM40c22_Calc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM40c22_CalcColumn), dt740_058.LM40c22_CalcColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Column 23 has the full _Man and _Calc pair with its overloads. The next LM40 properties
        ''' declared after it belong to column 40.
        ''' </summary>
        Public Property LM40c23_Man() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM40c23_ManColumn), dt740_058.LM40c23_ManColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_058.LM40c23_ManColumn), value, dt740_058.LM40c23_ManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LM40c23_Man(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM40c23_ManColumn), dt740_058.LM40c23_ManColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LM40c23_Calc() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM40c23_CalcColumn), dt740_058.LM40c23_CalcColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_058.LM40c23_CalcColumn), value, dt740_058.LM40c23_CalcColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LM40c23_Calc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM40c23_CalcColumn), dt740_058.LM40c23_CalcColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' LM40c40_Man and LM40c40_Calc follow the two-column layout of columns 17 and 20 to 23.
        ''' Neither one is filled in from the other.
        ''' </summary>
        Public Property LM40c40_Man() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM40c40_ManColumn), dt740_058.LM40c40_ManColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_058.LM40c40_ManColumn), value, dt740_058.LM40c40_ManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LM40c40_Man(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM40c40_ManColumn), dt740_058.LM40c40_ManColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LM40c40_Calc() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM40c40_CalcColumn), dt740_058.LM40c40_CalcColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_058.LM40c40_CalcColumn), value, dt740_058.LM40c40_CalcColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LM40c40_Calc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM40c40_CalcColumn), dt740_058.LM40c40_CalcColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' LM41DaRS33 and LM41DaRS40 are stored apart from LM41 and are not added up on this row.
        ''' Setting them to 300 and 700 leaves LM41 at whatever was last assigned to it, not 1000.
        ''' </summary>
        Public Property LM41DaRS33() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM41DaRS33Column), dt740_058.LM41DaRS33Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_058.LM41DaRS33Column), value, dt740_058.LM41DaRS33Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LM41DaRS33(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM41DaRS33Column), dt740_058.LM41DaRS33Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' LM41DaRS40 reads and writes LM41DaRS40Column alone. Assigning it does not touch
        ''' LM41DaRS33.
        ''' </summary>
        Public Property LM41DaRS40() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM41DaRS40Column), dt740_058.LM41DaRS40Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_058.LM41DaRS40Column), value, dt740_058.LM41DaRS40Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LM41DaRS40(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM41DaRS40Column), dt740_058.LM41DaRS40Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The flag is a Short, not a Long amount. It is read through GetFieldShort with no sign
        ''' argument, so it has no bolNegative overload. Code that loops over every field of this
        ''' row in the same way must handle it separately.
        ''' </summary>
        Public Property FlagLM41() As Short
            Get
                ' The stored object is turned into a Short inside GetFieldShort, not here. The
                ' getter only supplies the value read through Me(...) and the column name.
                Return MyBase.GetFieldShort(Me(Me.dt740_058.FlagLM41Column), dt740_058.FlagLM41Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' SetField gets the type argument Short here, matching the property, while every
                ' amount setter in this row names Long. If either property type changes, its type
                ' argument must change with it.
                MyBase.SetField(Of Short)(Me(Me.dt740_058.FlagLM41Column), value, dt740_058.FlagLM41Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The FlagLM41 setter passes only FlagLM41Column, and LM41DaRS33 and LM41DaRS40 have
        ''' columns of their own. LM41 must therefore be assigned by itself.
        ''' </summary>
        Public Property LM41() As Long
            Get
                ' LM41 reads LM41Column and never looks at FlagLM41. It returns the stored amount
                ' whether the flag holds 0, 1 or any other Short.
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM41Column), dt740_058.LM41Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Assigning LM41 leaves FlagLM41 unchanged, and the FlagLM41 setter does not touch
                ' LM41. A caller that keeps the two in step must set both, and the order does not
                ' matter because neither setter reads the other.
                MyBase.SetField(Of Long)(Me(Me.dt740_058.LM41Column), value, dt740_058.LM41Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Boolean overload of LM41 reads the same LM41Column as the plain getter and differs
        ''' only in the flag it passes on.
        ''' </summary>
        Public ReadOnly Property LM41(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM41Column), dt740_058.LM41Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' LM42, LM43 and LM44 each read and write one column of their own. They have the same
        ''' getter, setter and Boolean overload as the other amounts, and none is derived from LM41
        ''' or from another amount here.
        ''' </summary>
        Public Property LM42() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM42Column), dt740_058.LM42Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_058.LM42Column), value, dt740_058.LM42Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LM42(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM42Column), dt740_058.LM42Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' LM43 has no link to LM42 or LM44. Changing one of them does not change the others.
        ''' </summary>
        Public Property LM43() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM43Column), dt740_058.LM43Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_058.LM43Column), value, dt740_058.LM43Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LM43(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM43Column), dt740_058.LM43Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' LM44 is the last single-column amount before the two-column LM45.
        ''' </summary>
        Public Property LM44() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM44Column), dt740_058.LM44Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_058.LM44Column), value, dt740_058.LM44Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LM44(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM44Column), dt740_058.LM44Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' LM45 is split into two columns, c1 and c2, each with its own property pair; neither is
        ''' computed from the other on this row.
        ''' </summary>
        Public Property LM45c1() As Long
            Get
                ' No total of LM45c1 and LM45c2 is stored or computed here. A caller that needs
                ' it, for example 400 + 100 = 500, must add the two properties itself.
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM45c1Column), dt740_058.LM45c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_058.LM45c1Column), value, dt740_058.LM45c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LM45c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM45c1Column), dt740_058.LM45c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' LM45c2 writes LM45c2Column alone. Assigning 100 here leaves LM45c1 at its previous
        ''' value.
        ''' </summary>
        Public Property LM45c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM45c2Column), dt740_058.LM45c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt740_058.LM45c2Column), value, dt740_058.LM45c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LM45c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM45c2Column), dt740_058.LM45c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' As with every amount here, LM46 and LM46(False) read the same value; only the Boolean
        ''' overload lets a caller pass True.
        ''' </summary>
        Public Property LM46() As Long
            Get
                ' The plain getter passes the literal False. Editing that literal would change
                ' every parameterless read of LM46, while LM46(True) would be unaffected.
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM46Column), dt740_058.LM46Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter does no rounding, scaling or conversion before SetField. A Long of
                ' 1234 is handed on as 1234.
                MyBase.SetField(Of Long)(Me(Me.dt740_058.LM46Column), value, dt740_058.LM46Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LM46(ByVal bolNegative As Boolean) As Long
            Get
                ' This overload is ReadOnly like the others, so assigning LM46 always goes through
                ' the parameterless setter, whatever flag the caller uses when reading.
                Return MyBase.GetFieldlong(Me(Me.dt740_058.LM46Column), dt740_058.LM46Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
