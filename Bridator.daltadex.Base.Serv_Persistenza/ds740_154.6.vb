' Gives each row of the 740_154 table typed access to its columns. Every property reads or writes
' one column of dt740_154 through the base-class helpers GetFieldDec, GetFieldString,
' GetFieldShort and SetField, passing both the cell and the column's name. Decimal columns come in
' pairs: a read/write property whose getter passes False as the last argument, and a read-only
' overload that forwards the caller's bolNegative flag instead. The two Int16 columns accept only
' 0 or 1 in their setters; any other value shows a message box and leaves the stored value as it
' was. Apart from the row itself there is no shared state, so the properties can be used in any
' order.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_154
    Inherits DataSetBase


    Partial Public Class _740_154Row
        Inherits DataRowBase


        ''' <summary>
        ''' Read/write accessor for column E_11_13. Every Decimal column below repeats this exact
        ''' shape, so a change to how decimals are read or written here has to be copied to each
        ''' pair by hand.
        ''' </summary>
        Public Property E_11_13() As Decimal
            Get
                ' The cell is fetched through the column object, and its ColumnName is passed
                ' separately so the base helper also has the field's name. False is the fixed
                ' value of the flag that the overload below lets callers choose.
                Return MyBase.GetFieldDec(Me(dt740_154.E_11_13Column), dt740_154.E_11_13Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' SetField receives the current cell value, the new value and the column name; how
                ' the value is actually stored is decided in the base class.
                MyBase.SetField(Me(dt740_154.E_11_13Column), value, dt740_154.E_11_13Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB tells the two E_11_13 properties apart by argument count, so row.E_11_13(True)
        ''' resolves to this form. It has only a getter, so assignments must use the parameterless
        ''' property.
        ''' </summary>
        Public ReadOnly Property E_11_13(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This matches the plain getter except that bolNegative is forwarded instead of
                ' False, so row.E_11_13(False) returns the same value as row.E_11_13.
                Return MyBase.GetFieldDec(Me(dt740_154.E_11_13Column), dt740_154.E_11_13Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as E_11_13: a getter with the flag fixed to False, plus a setter through
        ''' SetField.
        ''' </summary>
        Public Property E_11_14() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.E_11_14Column), dt740_154.E_11_14Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(dt740_154.E_11_14Column), value, dt740_154.E_11_14Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag-taking read-only overload for E_11_14. Passing False gives the same result as the
        ''' plain property.
        ''' </summary>
        Public ReadOnly Property E_11_14(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.E_11_14Column), dt740_154.E_11_14Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Accessor for E_11_15, built like the E_11_13 pair.
        ''' </summary>
        Public Property E_11_15() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.E_11_15Column), dt740_154.E_11_15Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(dt740_154.E_11_15Column), value, dt740_154.E_11_15Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only companion of E_11_15 that passes the caller's flag to GetFieldDec.
        ''' </summary>
        Public ReadOnly Property E_11_15(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.E_11_15Column), dt740_154.E_11_15Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Accessor pair for E_Tot_Imp. The value is read and written as stored; nothing in this
        ''' class derives it from the other E_ columns.
        ''' </summary>
        Public Property E_Tot_Imp() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.E_Tot_ImpColumn), dt740_154.E_Tot_ImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(dt740_154.E_Tot_ImpColumn), value, dt740_154.E_Tot_ImpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload of E_Tot_Imp with a caller-chosen flag.
        ''' </summary>
        Public ReadOnly Property E_Tot_Imp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.E_Tot_ImpColumn), dt740_154.E_Tot_ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' E_Tot_11 follows the same getter/setter pattern with False as the fixed flag.
        ''' </summary>
        Public Property E_Tot_11() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.E_Tot_11Column), dt740_154.E_Tot_11Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(dt740_154.E_Tot_11Column), value, dt740_154.E_Tot_11Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload of E_Tot_11 forwarding bolNegative.
        ''' </summary>
        Public ReadOnly Property E_Tot_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.E_Tot_11Column), dt740_154.E_Tot_11Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Accessor for E_Tot_12.
        ''' </summary>
        Public Property E_Tot_12() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.E_Tot_12Column), dt740_154.E_Tot_12Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(dt740_154.E_Tot_12Column), value, dt740_154.E_Tot_12Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag-taking read-only form of E_Tot_12.
        ''' </summary>
        Public ReadOnly Property E_Tot_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.E_Tot_12Column), dt740_154.E_Tot_12Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Accessor for E_Tot_13.
        ''' </summary>
        Public Property E_Tot_13() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.E_Tot_13Column), dt740_154.E_Tot_13Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(dt740_154.E_Tot_13Column), value, dt740_154.E_Tot_13Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag-taking read-only form of E_Tot_13.
        ''' </summary>
        Public ReadOnly Property E_Tot_13(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.E_Tot_13Column), dt740_154.E_Tot_13Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Accessor for E_Tot_14.
        ''' </summary>
        Public Property E_Tot_14() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.E_Tot_14Column), dt740_154.E_Tot_14Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(dt740_154.E_Tot_14Column), value, dt740_154.E_Tot_14Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag-taking read-only form of E_Tot_14.
        ''' </summary>
        Public ReadOnly Property E_Tot_14(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.E_Tot_14Column), dt740_154.E_Tot_14Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Accessor for E_Tot_15.
        ''' </summary>
        Public Property E_Tot_15() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.E_Tot_15Column), dt740_154.E_Tot_15Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(dt740_154.E_Tot_15Column), value, dt740_154.E_Tot_15Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag-taking read-only form of E_Tot_15.
        ''' </summary>
        Public ReadOnly Property E_Tot_15(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.E_Tot_15Column), dt740_154.E_Tot_15Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String columns have no bolNegative overload. GetFieldString takes only the cell and the
        ''' column name, and the setter passes the string to SetField unchanged.
        ''' </summary>
        Public Property E_Annota1() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_154.E_Annota1Column), dt740_154.E_Annota1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_154.E_Annota1Column), value, dt740_154.E_Annota1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Second note column, handled exactly like E_Annota1.
        ''' </summary>
        Public Property E_Annota2() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_154.E_Annota2Column), dt740_154.E_Annota2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_154.E_Annota2Column), value, dt740_154.E_Annota2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Int16 column read through GetFieldShort. Its setter, unlike the others, validates the
        ''' value before storing it.
        ''' </summary>
        Public Property Calc_F() As Int16
            Get
                Return MyBase.GetFieldShort(Me(dt740_154.Calc_FColumn), dt740_154.Calc_FColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' This is a substring test of the value's decimal text against the literal "0|1".
                ' For 0 the text is "0" and for 1 it is "1", and both are found. For 2, -1 or 10
                ' the text is "2", "-1" or "10", none of which appears in the literal, so only 0
                ' and 1 reach SetField.
                If Not "0|1".Contains(value.ToString) Then
                    ' When a value is rejected, the message names the value, the column and the
                    ' table. The setter then returns normally without throwing, so the caller is
                    ' not told of the failure and the column keeps its previous value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_F della tabella 740_154", value.ToString))
                Else
                    ' Reached only for 0 or 1, so the column never receives any other value
                    ' through this property.
                    MyBase.SetField(Me(dt740_154.Calc_FColumn), value, dt740_154.Calc_FColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Accessor pair for F_Plus_Imp, the first of the F_ Decimal columns, built like the E_
        ''' ones.
        ''' </summary>
        Public Property F_Plus_Imp() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.F_Plus_ImpColumn), dt740_154.F_Plus_ImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(dt740_154.F_Plus_ImpColumn), value, dt740_154.F_Plus_ImpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only F_Plus_Imp overload taking the flag.
        ''' </summary>
        Public ReadOnly Property F_Plus_Imp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.F_Plus_ImpColumn), dt740_154.F_Plus_ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Accessor for F_Plus_Spe.
        ''' </summary>
        Public Property F_Plus_Spe() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.F_Plus_SpeColumn), dt740_154.F_Plus_SpeColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(dt740_154.F_Plus_SpeColumn), value, dt740_154.F_Plus_SpeColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag-taking read-only form of F_Plus_Spe.
        ''' </summary>
        Public ReadOnly Property F_Plus_Spe(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.F_Plus_SpeColumn), dt740_154.F_Plus_SpeColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Accessor for F_Plus_11.
        ''' </summary>
        Public Property F_Plus_11() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.F_Plus_11Column), dt740_154.F_Plus_11Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(dt740_154.F_Plus_11Column), value, dt740_154.F_Plus_11Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag-taking read-only form of F_Plus_11.
        ''' </summary>
        Public ReadOnly Property F_Plus_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.F_Plus_11Column), dt740_154.F_Plus_11Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Accessor for F_Plus_12.
        ''' </summary>
        Public Property F_Plus_12() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.F_Plus_12Column), dt740_154.F_Plus_12Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(dt740_154.F_Plus_12Column), value, dt740_154.F_Plus_12Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag-taking read-only form of F_Plus_12.
        ''' </summary>
        Public ReadOnly Property F_Plus_12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.F_Plus_12Column), dt740_154.F_Plus_12Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Second validated Int16 column, read through GetFieldShort like Calc_F.
        ''' </summary>
        Public Property Calc_F_07() As Int16
            Get
                Return MyBase.GetFieldShort(Me(dt740_154.Calc_F_07Column), dt740_154.Calc_F_07Column.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Same 0/1 substring test as Calc_F. If the allowed set ever changes, both setters
                ' and both messages have to be edited together.
                If Not "0|1".Contains(value.ToString) Then
                    ' Rejection works as in Calc_F: a message box is shown, nothing is thrown and
                    ' nothing is stored.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_F_07 della tabella 740_154", value.ToString))
                Else
                    ' Only 0 or 1 get here.
                    MyBase.SetField(Me(dt740_154.Calc_F_07Column), value, dt740_154.Calc_F_07Column.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Accessor for F_07_Imp.
        ''' </summary>
        Public Property F_07_Imp() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.F_07_ImpColumn), dt740_154.F_07_ImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(dt740_154.F_07_ImpColumn), value, dt740_154.F_07_ImpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag-taking read-only form of F_07_Imp.
        ''' </summary>
        Public ReadOnly Property F_07_Imp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.F_07_ImpColumn), dt740_154.F_07_ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Accessor for F_07_Spe.
        ''' </summary>
        Public Property F_07_Spe() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.F_07_SpeColumn), dt740_154.F_07_SpeColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(dt740_154.F_07_SpeColumn), value, dt740_154.F_07_SpeColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag-taking read-only form of F_07_Spe.
        ''' </summary>
        Public ReadOnly Property F_07_Spe(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.F_07_SpeColumn), dt740_154.F_07_SpeColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Accessor for F_07_11.
        ''' </summary>
        Public Property F_07_11() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.F_07_11Column), dt740_154.F_07_11Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(dt740_154.F_07_11Column), value, dt740_154.F_07_11Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag-taking read-only form of F_07_11.
        ''' </summary>
        Public ReadOnly Property F_07_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.F_07_11Column), dt740_154.F_07_11Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Accessor for F_Tot_Imp. As with E_Tot_Imp, no code here computes it from other columns.
        ''' </summary>
        Public Property F_Tot_Imp() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.F_Tot_ImpColumn), dt740_154.F_Tot_ImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(dt740_154.F_Tot_ImpColumn), value, dt740_154.F_Tot_ImpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag-taking read-only form of F_Tot_Imp.
        ''' </summary>
        Public ReadOnly Property F_Tot_Imp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.F_Tot_ImpColumn), dt740_154.F_Tot_ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Accessor for F_Tot_Spe.
        ''' </summary>
        Public Property F_Tot_Spe() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.F_Tot_SpeColumn), dt740_154.F_Tot_SpeColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(dt740_154.F_Tot_SpeColumn), value, dt740_154.F_Tot_SpeColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag-taking read-only form of F_Tot_Spe.
        ''' </summary>
        Public ReadOnly Property F_Tot_Spe(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.F_Tot_SpeColumn), dt740_154.F_Tot_SpeColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Accessor for F_Tot_11, the last column exposed by this row class.
        ''' </summary>
        Public Property F_Tot_11() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.F_Tot_11Column), dt740_154.F_Tot_11Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(dt740_154.F_Tot_11Column), value, dt740_154.F_Tot_11Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag-taking read-only form of F_Tot_11. Like every overload here, it has no setter.
        ''' </summary>
        Public ReadOnly Property F_Tot_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_154.F_Tot_11Column), dt740_154.F_Tot_11Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
