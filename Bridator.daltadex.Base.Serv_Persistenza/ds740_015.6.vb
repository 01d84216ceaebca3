' Typed accessors on the _740_015Row row of the ds740_015 data set, each reading or writing one
' column of the 740_015 table through the DataRowBase helpers. Most decimal columns come in pairs.
' One is a read-write property whose getter calls GetFieldDec with False and whose setter calls
' SetField. The other is a read-only overload that forwards a caller-chosen bolNegative flag to
' the same GetFieldDec call. The six Calc_C_ columns are Short and are read with GetFieldShort;
' their setters write only 0 or 1 and otherwise show a message box instead. Every accessor hands
' the base helper both the cell from MyBase.Item and the column name, and nothing is stored here
' beyond the row itself.
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds740_015
    Inherits DataSetBase


    Partial Public Class _740_015Row
        Inherits DataRowBase
        ''' <summary>
        ''' Read-only overload: the caller's bolNegative is passed unchanged as the third argument
        ''' of GetFieldDec, so how that flag alters the returned value is decided entirely inside
        ''' the base helper.
        ''' </summary>
        ReadOnly Property C_Spe5_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_015.C_Spe5_5Column), dt740_015.C_Spe5_5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The getter fixes the flag to False, so reading C_Ded5_5 equals reading C_Ded5_5(False);
        ''' the setter hands the new value and the column name to SetField, which decides how the
        ''' cell is written.
        ''' </summary>
        Property C_Ded5_5 As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_015.C_Ded5_5Column), dt740_015.C_Ded5_5Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_015.C_Ded5_5Column), Value, dt740_015.C_Ded5_5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same column and helper as the property above; only the bolNegative argument differs, so
        ''' the two overloads can disagree only through what GetFieldDec does with a True flag.
        ''' </summary>
        ReadOnly Property C_Ded5_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_015.C_Ded5_5Column), dt740_015.C_Ded5_5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Read-write accessor following the same pattern: GetFieldDec with False on read, SetField
        ''' on write, both aimed at C_Res5_5Column.
        ''' </summary>
        Property C_Res5_5 As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_015.C_Res5_5Column), dt740_015.C_Res5_5Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_015.C_Res5_5Column), Value, dt740_015.C_Res5_5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag-taking read of C_Res5_5; passing False gives the same result as the plain property.
        ''' </summary>
        ReadOnly Property C_Res5_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_015.C_Res5_5Column), dt740_015.C_Res5_5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' C_Cos5_6 uses the same pair of helpers; nothing here checks the range or sign of the
        ''' assigned Decimal before SetField receives it.
        ''' </summary>
        Property C_Cos5_6 As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_015.C_Cos5_6Column), dt740_015.C_Cos5_6Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_015.C_Cos5_6Column), Value, dt740_015.C_Cos5_6Column.ColumnName)
            End Set
        End Property
        ReadOnly Property C_Cos5_6(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_015.C_Cos5_6Column), dt740_015.C_Cos5_6Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Accessor pair for C_Spe5_6, built on the same GetFieldDec and SetField calls as the
        ''' other decimal columns.
        ''' </summary>
        Property C_Spe5_6 As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_015.C_Spe5_6Column), dt740_015.C_Spe5_6Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_015.C_Spe5_6Column), Value, dt740_015.C_Spe5_6Column.ColumnName)
            End Set
        End Property
        ReadOnly Property C_Spe5_6(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_015.C_Spe5_6Column), dt740_015.C_Spe5_6Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Accessor pair for C_Ded5_6; the plain getter always reads with bolNegative False.
        ''' </summary>
        Property C_Ded5_6 As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_015.C_Ded5_6Column), dt740_015.C_Ded5_6Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_015.C_Ded5_6Column), Value, dt740_015.C_Ded5_6Column.ColumnName)
            End Set
        End Property
        ReadOnly Property C_Ded5_6(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_015.C_Ded5_6Column), dt740_015.C_Ded5_6Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Accessor pair for C_Res5_6; both overloads read the same cell, so writing through the
        ''' plain property is visible to both.
        ''' </summary>
        Property C_Res5_6 As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_015.C_Res5_6Column), dt740_015.C_Res5_6Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_015.C_Res5_6Column), Value, dt740_015.C_Res5_6Column.ColumnName)
            End Set
        End Property
        ReadOnly Property C_Res5_6(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_015.C_Res5_6Column), dt740_015.C_Res5_6Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The C_Plus_1 to C_Plus_6 columns repeat the decimal pattern exactly, each bound to its
        ''' own column object and name.
        ''' </summary>
        Property C_Plus_1 As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_015.C_Plus_1Column), dt740_015.C_Plus_1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_015.C_Plus_1Column), Value, dt740_015.C_Plus_1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload forwarding bolNegative for C_Plus_1.
        ''' </summary>
        ReadOnly Property C_Plus_1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_015.C_Plus_1Column), dt740_015.C_Plus_1Column.ColumnName, bolNegative)
            End Get
        End Property
        Property C_Plus_2 As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_015.C_Plus_2Column), dt740_015.C_Plus_2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_015.C_Plus_2Column), Value, dt740_015.C_Plus_2Column.ColumnName)
            End Set
        End Property
        ReadOnly Property C_Plus_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_015.C_Plus_2Column), dt740_015.C_Plus_2Column.ColumnName, bolNegative)
            End Get
        End Property
        Property C_Plus_3 As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_015.C_Plus_3Column), dt740_015.C_Plus_3Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_015.C_Plus_3Column), Value, dt740_015.C_Plus_3Column.ColumnName)
            End Set
        End Property
        ReadOnly Property C_Plus_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_015.C_Plus_3Column), dt740_015.C_Plus_3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Both the cell and the column name come from C_Plus_4Column, so renaming the column in
        ''' the table definition keeps the name passed to the helpers consistent.
        ''' </summary>
        Property C_Plus_4 As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_015.C_Plus_4Column), dt740_015.C_Plus_4Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_015.C_Plus_4Column), Value, dt740_015.C_Plus_4Column.ColumnName)
            End Set
        End Property
        ReadOnly Property C_Plus_4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_015.C_Plus_4Column), dt740_015.C_Plus_4Column.ColumnName, bolNegative)
            End Get
        End Property
        Property C_Plus_5 As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_015.C_Plus_5Column), dt740_015.C_Plus_5Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_015.C_Plus_5Column), Value, dt740_015.C_Plus_5Column.ColumnName)
            End Set
        End Property
        ReadOnly Property C_Plus_5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_015.C_Plus_5Column), dt740_015.C_Plus_5Column.ColumnName, bolNegative)
            End Get
        End Property
        Property C_Plus_6 As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_015.C_Plus_6Column), dt740_015.C_Plus_6Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_015.C_Plus_6Column), Value, dt740_015.C_Plus_6Column.ColumnName)
            End Set
        End Property
        ReadOnly Property C_Plus_6(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_015.C_Plus_6Column), dt740_015.C_Plus_6Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Read with GetFieldShort, which takes no bolNegative flag, so the Calc_C_ columns have no
        ''' flag-taking overload.
        ''' </summary>
        Property Calc_C_1 As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_015.Calc_C_1Column), dt740_015.Calc_C_1Column.ColumnName)
            End Get
            Set
                ' Contains does a substring test on "0|1": 0 gives "0" and 1 gives "1", both
                ' found; 10 gives "10", -1 gives "-1" and 2 gives "2", none found. A Short's text
                ' never contains "|", so only 0 and 1 get through.
                If Not "0|1".Contains(Value.ToString) Then
                    ' On rejection a modal message box shows the value and column name and the
                    ' setter returns normally. No exception reaches the caller, and the stored
                    ' cell keeps its previous value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_C_1 della tabella 740_015", Value.ToString))
                Else
                    ' Only reached for 0 or 1; the Short value is passed to SetField like the
                    ' decimal setters.
                    MyBase.SetField(MyBase.Item(dt740_015.Calc_C_1Column), Value, dt740_015.Calc_C_1Column.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Same 0/1 rule as Calc_C_1, applied to Calc_C_2Column, with a message naming Calc_C_2.
        ''' </summary>
        Property Calc_C_2 As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_015.Calc_C_2Column), dt740_015.Calc_C_2Column.ColumnName)
            End Get
            Set
                ' Same substring test: 0 and 1 pass, any other Short fails.
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_C_2 della tabella 740_015", Value.ToString))
                Else
                    MyBase.SetField(MyBase.Item(dt740_015.Calc_C_2Column), Value, dt740_015.Calc_C_2Column.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Calc_C_3 follows the Calc_C_1 pattern for its own column.
        ''' </summary>
        Property Calc_C_3 As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_015.Calc_C_3Column), dt740_015.Calc_C_3Column.ColumnName)
            End Get
            Set
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_C_3 della tabella 740_015", Value.ToString))
                Else
                    MyBase.SetField(MyBase.Item(dt740_015.Calc_C_3Column), Value, dt740_015.Calc_C_3Column.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Calc_C_4 follows the Calc_C_1 pattern; a rejected assignment only raises the message
        ''' box.
        ''' </summary>
        Property Calc_C_4 As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_015.Calc_C_4Column), dt740_015.Calc_C_4Column.ColumnName)
            End Get
            Set
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_C_4 della tabella 740_015", Value.ToString))
                Else
                    MyBase.SetField(MyBase.Item(dt740_015.Calc_C_4Column), Value, dt740_015.Calc_C_4Column.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Calc_C_5 follows the Calc_C_1 pattern for its own column.
        ''' </summary>
        Property Calc_C_5 As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_015.Calc_C_5Column), dt740_015.Calc_C_5Column.ColumnName)
            End Get
            Set
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_C_5 della tabella 740_015", Value.ToString))
                Else
                    MyBase.SetField(MyBase.Item(dt740_015.Calc_C_5Column), Value, dt740_015.Calc_C_5Column.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Calc_C_6 follows the same pattern; the column name inside the message text must stay in
        ''' step with the column used in the getter and setter.
        ''' </summary>
        Property Calc_C_6 As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_015.Calc_C_6Column), dt740_015.Calc_C_6Column.ColumnName)
            End Get
            Set
                ' Any value other than 0 or 1 falls to the message box, so the column is not
                ' written.
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_C_6 della tabella 740_015", Value.ToString))
                Else
                    MyBase.SetField(MyBase.Item(dt740_015.Calc_C_6Column), Value, dt740_015.Calc_C_6Column.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Decimal pair for C_1_1: the plain getter reads with False and the overload passes the
        ''' caller's flag.
        ''' </summary>
        Property C_1_1 As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_015.C_1_1Column), dt740_015.C_1_1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_015.C_1_1Column), Value, dt740_015.C_1_1Column.ColumnName)
            End Set
        End Property
        ReadOnly Property C_1_1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_015.C_1_1Column), dt740_015.C_1_1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Decimal pair for C_2_1, same GetFieldDec and SetField calls on C_2_1Column.
        ''' </summary>
        Property C_2_1 As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_015.C_2_1Column), dt740_015.C_2_1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_015.C_2_1Column), Value, dt740_015.C_2_1Column.ColumnName)
            End Set
        End Property
        ReadOnly Property C_2_1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_015.C_2_1Column), dt740_015.C_2_1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Decimal pair for C_2_2.
        ''' </summary>
        Property C_2_2 As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_015.C_2_2Column), dt740_015.C_2_2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_015.C_2_2Column), Value, dt740_015.C_2_2Column.ColumnName)
            End Set
        End Property
        ReadOnly Property C_2_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_015.C_2_2Column), dt740_015.C_2_2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Decimal pair for C_3_1; assignments reach SetField without a range check here.
        ''' </summary>
        Property C_3_1 As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_015.C_3_1Column), dt740_015.C_3_1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_015.C_3_1Column), Value, dt740_015.C_3_1Column.ColumnName)
            End Set
        End Property
        ReadOnly Property C_3_1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_015.C_3_1Column), dt740_015.C_3_1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Decimal pair for C_3_2, the last column accessor of the row class.
        ''' </summary>
        Property C_3_2 As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_015.C_3_2Column), dt740_015.C_3_2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dt740_015.C_3_2Column), Value, dt740_015.C_3_2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload forwarding bolNegative for C_3_2; with False it matches the plain property.
        ''' </summary>
        ReadOnly Property C_3_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dt740_015.C_3_2Column), dt740_015.C_3_2Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
