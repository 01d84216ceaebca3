' Typed accessors for one row of the 740_609 table. Each property reads or writes a single column
' through the DataRowBase helpers: GetFieldShort, GetFieldDec or GetFieldlong to read, and
' SetField to write. Each call passes the current cell value together with the column's name, both
' taken from the row's dt740_609 member. The code columns (P26Cod_4 to P26Cod_7 and P27SogCar)
' check the incoming value against a fixed list, and show a message box instead of writing when
' the value is not allowed. The numeric columns pair a read/write property with a read-only
' overload that takes bolNegative; the plain getter always passes False. Option Strict Off allows
' implicit narrowing conversions and late binding in this file.
Option Strict Off
Option Explicit On

Partial Public Class ds740_609
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_609Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' P26Cod_4 is the first of four code columns, with suffixes _4 to _7, that share one
        ''' allowed list. The getter converts the stored value with GetFieldShort and passes no
        ''' flag, unlike the numeric readers.
        ''' </summary>
        Public Property P26Cod_4() As Short
            Get
                ' The cell is fetched with Me(column) and handed to the base helper together with
                ' the column name; the helper performs the conversion to Short.
                Return MyBase.GetFieldShort(Me(Me.dt740_609.P26Cod_4Column), Me.dt740_609.P26Cod_4Column.ColumnName)
            End Get
            Set(Value As Short)
                ' The allowed list is wrapped in pipes, and the value is wrapped the same way
                ' before Contains, so only whole entries match. For example, 1 becomes "|1|",
                ' which is not found even though "|21|" contains the digit 1, while 21 becomes
                ' "|21|" and is found. Negative values such as -6 give "|-6|" and are rejected.
                If Not "|0|6|7|8|9|12|13|21|".Contains("|" & Value.ToString() & "|") Then
                    ' A rejected value is only reported with a message box. The setter returns
                    ' normally and raises no exception, and the column keeps its previous value,
                    ' so a caller cannot tell from the assignment alone that nothing was written.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P26Cod_4 della tabella 740_609", Value.ToString()))
                Else
                    ' Only values that pass the list reach SetField. Here dt740_609 is written
                    ' without Me, which names the same member the getter reaches through
                    ' Me.dt740_609.
                    MyBase.SetField(Me(dt740_609.P26Cod_4Column), Value, Me.dt740_609.P26Cod_4Column.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' P26c1_4 reads through GetFieldDec with the third argument fixed at False; the overload
        ''' below lets the caller choose that flag.
        ''' </summary>
        Public Property P26c1_4() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_609.P26c1_4Column), Me.dt740_609.P26c1_4Column.ColumnName, False)
            End Get
            Set(Value As Decimal)
                ' SetField receives the cell, the new Decimal and the column name; this setter
                ' does no range or sign check of its own, so any Decimal is forwarded.
                MyBase.SetField(Me(dt740_609.P26c1_4Column), Value, Me.dt740_609.P26c1_4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only overload uses the same column and helper as the plain getter, but
        ''' forwards the caller's bolNegative unchanged, so P26c1_4(False) returns the same result
        ''' as P26c1_4.
        ''' </summary>
        Public ReadOnly Property P26c1_4(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_609.P26c1_4Column), Me.dt740_609.P26c1_4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Dic columns follow the c1 pattern exactly: a Decimal read/write property whose
        ''' getter passes False, plus a read-only overload with the flag.
        ''' </summary>
        Public Property P26Dic_4() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_609.P26Dic_4Column), Me.dt740_609.P26Dic_4Column.ColumnName, False)
            End Get
            Set(Value As Decimal)
                MyBase.SetField(Me(dt740_609.P26Dic_4Column), Value, Me.dt740_609.P26Dic_4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P26Dic_4(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_609.P26Dic_4Column), Me.dt740_609.P26Dic_4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' P26Spe columns are Long, unlike the Decimal c1 and Dic columns in the same group, so
        ''' they read through GetFieldlong and their setter takes a Long.
        ''' </summary>
        Public Property P26Spe_4() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P26Spe_4Column), Me.dt740_609.P26Spe_4Column.ColumnName, False)
            End Get
            Set(Value As Long)
                MyBase.SetField(Me(dt740_609.P26Spe_4Column), Value, Me.dt740_609.P26Spe_4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P26Spe_4(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P26Spe_4Column), Me.dt740_609.P26Spe_4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The _5, _6 and _7 groups repeat the _4 group column for column: a code, a Decimal c1, a
        ''' Decimal Dic and a Long Spe.
        ''' </summary>
        Public Property P26Cod_5() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_609.P26Cod_5Column), Me.dt740_609.P26Cod_5Column.ColumnName)
            End Get
            Set(Value As Short)
                ' This is the same delimited check and allowed list as P26Cod_4. The string is
                ' written out in each of the four code setters rather than shared, so changing the
                ' allowed codes means editing all four.
                If Not "|0|6|7|8|9|12|13|21|".Contains("|" & Value.ToString() & "|") Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P26Cod_5 della tabella 740_609", Value.ToString()))
                Else
                    MyBase.SetField(Me(dt740_609.P26Cod_5Column), Value, Me.dt740_609.P26Cod_5Column.ColumnName)
                End If
            End Set
        End Property

        Public Property P26c1_5() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_609.P26c1_5Column), Me.dt740_609.P26c1_5Column.ColumnName, False)
            End Get
            Set(Value As Decimal)
                MyBase.SetField(Me(dt740_609.P26c1_5Column), Value, Me.dt740_609.P26c1_5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P26c1_5(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_609.P26c1_5Column), Me.dt740_609.P26c1_5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P26Dic_5() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_609.P26Dic_5Column), Me.dt740_609.P26Dic_5Column.ColumnName, False)
            End Get
            Set(Value As Decimal)
                MyBase.SetField(Me(dt740_609.P26Dic_5Column), Value, Me.dt740_609.P26Dic_5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P26Dic_5(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_609.P26Dic_5Column), Me.dt740_609.P26Dic_5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P26Spe_5() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P26Spe_5Column), Me.dt740_609.P26Spe_5Column.ColumnName, False)
            End Get
            Set(Value As Long)
                MyBase.SetField(Me(dt740_609.P26Spe_5Column), Value, Me.dt740_609.P26Spe_5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P26Spe_5(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P26Spe_5Column), Me.dt740_609.P26Spe_5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P26Cod_6() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_609.P26Cod_6Column), Me.dt740_609.P26Cod_6Column.ColumnName)
            End Get
            Set(Value As Short)
                ' The check and the message match the other code setters; only the column name in
                ' the message and the target column differ.
                If Not "|0|6|7|8|9|12|13|21|".Contains("|" & Value.ToString() & "|") Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P26Cod_6 della tabella 740_609", Value.ToString()))
                Else
                    MyBase.SetField(Me(dt740_609.P26Cod_6Column), Value, Me.dt740_609.P26Cod_6Column.ColumnName)
                End If
            End Set
        End Property

        Public Property P26c1_6() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_609.P26c1_6Column), Me.dt740_609.P26c1_6Column.ColumnName, False)
            End Get
            Set(Value As Decimal)
                MyBase.SetField(Me(dt740_609.P26c1_6Column), Value, Me.dt740_609.P26c1_6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P26c1_6(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_609.P26c1_6Column), Me.dt740_609.P26c1_6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P26Dic_6() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_609.P26Dic_6Column), Me.dt740_609.P26Dic_6Column.ColumnName, False)
            End Get
            Set(Value As Decimal)
                MyBase.SetField(Me(dt740_609.P26Dic_6Column), Value, Me.dt740_609.P26Dic_6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P26Dic_6(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_609.P26Dic_6Column), Me.dt740_609.P26Dic_6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P26Spe_6() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P26Spe_6Column), Me.dt740_609.P26Spe_6Column.ColumnName, False)
            End Get
            Set(Value As Long)
                MyBase.SetField(Me(dt740_609.P26Spe_6Column), Value, Me.dt740_609.P26Spe_6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P26Spe_6(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P26Spe_6Column), Me.dt740_609.P26Spe_6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P26Cod_7() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_609.P26Cod_7Column), Me.dt740_609.P26Cod_7Column.ColumnName)
            End Get
            Set(Value As Short)
                ' The last of the four code setters. A value such as 10 gives "|10|", which is
                ' absent from the list, so it triggers the message and is not stored.
                If Not "|0|6|7|8|9|12|13|21|".Contains("|" & Value.ToString() & "|") Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P26Cod_7 della tabella 740_609", Value.ToString()))
                Else
                    MyBase.SetField(Me(dt740_609.P26Cod_7Column), Value, Me.dt740_609.P26Cod_7Column.ColumnName)
                End If
            End Set
        End Property

        Public Property P26c1_7() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_609.P26c1_7Column), Me.dt740_609.P26c1_7Column.ColumnName, False)
            End Get
            Set(Value As Decimal)
                MyBase.SetField(Me(dt740_609.P26c1_7Column), Value, Me.dt740_609.P26c1_7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P26c1_7(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_609.P26c1_7Column), Me.dt740_609.P26c1_7Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P26Dic_7() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_609.P26Dic_7Column), Me.dt740_609.P26Dic_7Column.ColumnName, False)
            End Get
            Set(Value As Decimal)
                MyBase.SetField(Me(dt740_609.P26Dic_7Column), Value, Me.dt740_609.P26Dic_7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P26Dic_7(bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_609.P26Dic_7Column), Me.dt740_609.P26Dic_7Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P26Spe_7() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P26Spe_7Column), Me.dt740_609.P26Spe_7Column.ColumnName, False)
            End Get
            Set(Value As Long)
                MyBase.SetField(Me(dt740_609.P26Spe_7Column), Value, Me.dt740_609.P26Spe_7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P26Spe_7(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P26Spe_7Column), Me.dt740_609.P26Spe_7Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' NumIns_P26 is a Short column with no allowed-value check, so any Short goes straight to
        ''' SetField. It has no bolNegative overload.
        ''' </summary>
        Public Property NumIns_P26() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_609.NumIns_P26Column), Me.dt740_609.NumIns_P26Column.ColumnName)
            End Get
            Set(Value As Short)
                MyBase.SetField(Me(dt740_609.NumIns_P26Column), Value, Me.dt740_609.NumIns_P26Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' P27SogCar is a Short code column whose setter accepts only 0, 1 or 2.
        ''' </summary>
        Public Property P27SogCar() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_609.P27SogCarColumn), Me.dt740_609.P27SogCarColumn.ColumnName)
            End Get
            Set(Value As Short)
                ' Here the list has no outer pipes and the value is not wrapped, so the test is a
                ' plain substring search in "0|1|2". For example, 1 gives "1" and is found, 12
                ' gives "12", which does not occur, and is rejected, and -1 gives "-1" and is
                ' rejected.
                If Not "0|1|2".Contains(Value.ToString()) Then
                    ' As with the other code columns, a rejected value only produces a message;
                    ' the row is left unchanged and the caller receives no error.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P27SogCar della tabella 740_609", Value.ToString()))
                Else
                    MyBase.SetField(Me(dt740_609.P27SogCarColumn), Value, Me.dt740_609.P27SogCarColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' P27c1 to P27c3 and P28c1 to P28c3 are Long columns that all use the same pair: a
        ''' read/write property that reads with the flag False, plus a read-only overload taking
        ''' bolNegative.
        ''' </summary>
        Public Property P27c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P27c1Column), Me.dt740_609.P27c1Column.ColumnName, False)
            End Get
            Set(Value As Long)
                MyBase.SetField(Me(dt740_609.P27c1Column), Value, Me.dt740_609.P27c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag is passed through to GetFieldlong as given, so how a negative stored value is
        ''' returned is decided by the base helper, not here.
        ''' </summary>
        Public ReadOnly Property P27c1(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P27c1Column), Me.dt740_609.P27c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P27c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P27c2Column), Me.dt740_609.P27c2Column.ColumnName, False)
            End Get
            Set(Value As Long)
                MyBase.SetField(Me(dt740_609.P27c2Column), Value, Me.dt740_609.P27c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P27c2(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P27c2Column), Me.dt740_609.P27c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P27c3() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P27c3Column), Me.dt740_609.P27c3Column.ColumnName, False)
            End Get
            Set(Value As Long)
                MyBase.SetField(Me(dt740_609.P27c3Column), Value, Me.dt740_609.P27c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P27c3(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P27c3Column), Me.dt740_609.P27c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The P28 columns have no accompanying code column and no validation; any Long assigned is
        ''' written.
        ''' </summary>
        Public Property P28c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P28c1Column), Me.dt740_609.P28c1Column.ColumnName, False)
            End Get
            Set(Value As Long)
                MyBase.SetField(Me(dt740_609.P28c1Column), Value, Me.dt740_609.P28c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P28c1(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P28c1Column), Me.dt740_609.P28c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P28c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P28c2Column), Me.dt740_609.P28c2Column.ColumnName, False)
            End Get
            Set(Value As Long)
                MyBase.SetField(Me(dt740_609.P28c2Column), Value, Me.dt740_609.P28c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P28c2(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P28c2Column), Me.dt740_609.P28c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P28c3() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P28c3Column), Me.dt740_609.P28c3Column.ColumnName, False)
            End Get
            Set(Value As Long)
                MyBase.SetField(Me(dt740_609.P28c3Column), Value, Me.dt740_609.P28c3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like every other bolNegative overload in this row class, this one has only a getter. The
        ''' flag therefore affects reads only, and writes always go through the parameterless
        ''' setter.
        ''' </summary>
        Public ReadOnly Property P28c3(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_609.P28c3Column), Me.dt740_609.P28c3Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
