' Extends the generated typed dataset for table 740_020 with typed accessors on its row class,
' covering columns in the R27 and R28 groups. Every getter reads the raw cell through the row
' indexer, using the matching column object from dt740_020, and passes it with the column name to
' a base-class helper (GetFieldlong, GetFieldShort or GetFieldString) that does the conversion.
' Every setter writes through SetField with the same cell, value and column name. Long columns
' come in pairs: a read/write property that passes False as the flag, and a read-only overload
' that passes the caller's bolNegative through. A few Short setters check the value against a
' fixed list of codes before storing it.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_020
    Inherits DataSetBase

    Partial Public Class _740_020Row
        Inherits DataRowBase

        ''' <summary>
        ''' Read-only overload for the R27_Riten column that hands the caller's bolNegative flag to
        ''' GetFieldlong unchanged, so the helper decides how a negative amount is returned; it has
        ''' no setter, so the column is written elsewhere.
        ''' </summary>
        Public Overloads ReadOnly Property R27_Riten(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R27_RitenColumn), Me.dt740_020.R27_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The parameterless form always passes False as the flag, so callers get the helper's
        ''' default handling of negatives; use the overload below to choose the flag.
        ''' </summary>
        Public Overloads Property R27_RITA() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R27_RITAColumn), Me.dt740_020.R27_RITAColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField receives the current cell value as well as the new one and the column
                ' name, so the base class can compare or validate before writing; the property
                ' itself does no range check on Long amounts.
                Me.SetField(Me(Me.dt740_020.R27_RITAColumn), Value, Me.dt740_020.R27_RITAColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Both R27_RITA properties read the same column; they differ only in the flag handed to
        ''' GetFieldlong, so a change to the column mapping must be made in both.
        ''' </summary>
        Public Overloads ReadOnly Property R27_RITA(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R27_RITAColumn), Me.dt740_020.R27_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Follows the same pair pattern: the read/write property with flag False, and the
        ''' read-only overload just below that takes the flag.
        ''' </summary>
        Public Overloads Property R27_AddReg() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R27_AddRegColumn), Me.dt740_020.R27_AddRegColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_020.R27_AddRegColumn), Value, Me.dt740_020.R27_AddRegColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R27_AddReg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R27_AddRegColumn), Me.dt740_020.R27_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property R27_Acc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R27_AccColumn), Me.dt740_020.R27_AccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_020.R27_AccColumn), Value, Me.dt740_020.R27_AccColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R27_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R27_AccColumn), Me.dt740_020.R27_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Setting this property and then reading the overload with bolNegative True reads the very
        ''' same stored cell; nothing is cached in the row class.
        ''' </summary>
        Public Overloads Property R27_SaldoAddCom() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R27_SaldoAddComColumn), Me.dt740_020.R27_SaldoAddComColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_020.R27_SaldoAddComColumn), Value, Me.dt740_020.R27_SaldoAddComColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R27_SaldoAddCom(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R27_SaldoAddComColumn), Me.dt740_020.R27_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property R27_AccCor() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R27_AccCorColumn), Me.dt740_020.R27_AccCorColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_020.R27_AccCorColumn), Value, Me.dt740_020.R27_AccCorColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R27_AccCor(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R27_AccCorColumn), Me.dt740_020.R27_AccCorColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The getter reads through GetFieldShort, which takes no negative flag, so Short columns
        ''' have no read-only overload.
        ''' </summary>
        Public Overloads Property R27_CodTra390() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_020.R27_CodTra390Column), Me.dt740_020.R27_CodTra390Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Dim arTemp As String

                ' Allowed codes are kept as one pipe-separated string rather than an array, and
                ' the Contains test below works on it as text.
                arTemp = "0|1|2"
                ' Contains is a substring test on the decimal text of Value. For example, 1 gives
                ' "1" and is accepted, while 3 gives "3" and is rejected. Any value of two or more
                ' characters, such as 10 or -1, never matches, because no two digits sit side by
                ' side in the list.
                If arTemp.Contains(Value.ToString) Then
                    Me.SetField(Me(Me.dt740_020.R27_CodTra390Column), Value, Me.dt740_020.R27_CodTra390Column.ColumnName)
                Else
                    ' On a rejected value the modal message box names the value, the column and
                    ' the table, and then the setter returns: no exception is thrown, the cell
                    ' keeps its previous content, and the caller cannot tell the write failed.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R27_CodTra390 della tabella 740_020", Value.ToString))
                End If
            End Set
        End Property
        ''' <summary>
        ''' No code check is made here, even though the name carries a number like the code columns;
        ''' any Long is passed to SetField.
        ''' </summary>
        Public Overloads Property R27_Tra391() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R27_Tra391Column), Me.dt740_020.R27_Tra391Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_020.R27_Tra391Column), Value, Me.dt740_020.R27_Tra391Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R27_Tra391(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R27_Tra391Column), Me.dt740_020.R27_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property R27_QuoReddEse() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R27_QuoReddEseColumn), Me.dt740_020.R27_QuoReddEseColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_020.R27_QuoReddEseColumn), Value, Me.dt740_020.R27_QuoReddEseColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R27_QuoReddEse(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R27_QuoReddEseColumn), Me.dt740_020.R27_QuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property R27_Ese463() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R27_Ese463Column), Me.dt740_020.R27_Ese463Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_020.R27_Ese463Column), Value, Me.dt740_020.R27_Ese463Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R27_Ese463(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R27_Ese463Column), Me.dt740_020.R27_Ese463Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property R27_RedLav721() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R27_RedLav721Column), Me.dt740_020.R27_RedLav721Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_020.R27_RedLav721Column), Value, Me.dt740_020.R27_RedLav721Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R27_RedLav721(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R27_RedLav721Column), Me.dt740_020.R27_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property R27_Bonus723() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R27_Bonus723Column), Me.dt740_020.R27_Bonus723Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_020.R27_Bonus723Column), Value, Me.dt740_020.R27_Bonus723Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R27_Bonus723(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R27_Bonus723Column), Me.dt740_020.R27_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Unlike the code columns, this Short setter accepts any value and writes it directly.
        ''' </summary>
        Public Overloads Property R27_GGBonus726() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_020.R27_GGBonus726Column), Me.dt740_020.R27_GGBonus726Column.ColumnName)
            End Get
            Set(ByVal Value As Short)

                Me.SetField(Me(Me.dt740_020.R27_GGBonus726Column), Value, Me.dt740_020.R27_GGBonus726Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' String columns read through GetFieldString and have no flag overload; the setter passes
        ''' the string on as given, with no trimming or length check.
        ''' </summary>
        Public Overloads Property R27_DaCU() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_020.R27_DaCUColumn), Me.dt740_020.R27_DaCUColumn.ColumnName)
            End Get
            Set(ByVal Value As String)

                Me.SetField(Me(Me.dt740_020.R27_DaCUColumn), Value, Me.dt740_020.R27_DaCUColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A coded Short column whose accepted set has gaps: 5 and 6 are missing.
        ''' </summary>
        Public Overloads Property R28_CodPen() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_020.R28_CodPenColumn), Me.dt740_020.R28_CodPenColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Dim arTemp As String

                ' Example trace: Value 7 turns into "7", which appears in the list, so it is
                ' stored; Value 5 turns into "5", which does not, so the message box is shown and
                ' nothing is written.
                arTemp = "0|1|2|3|4|7|8|9"
                If arTemp.Contains(Value.ToString) Then
                    Me.SetField(Me(Me.dt740_020.R28_CodPenColumn), Value, Me.dt740_020.R28_CodPenColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R28_CodPen della tabella 740_020", Value.ToString))
                End If
            End Set
        End Property
        ''' <summary>
        ''' Validated the same way as R27_CodTra390, with the same three accepted codes 0, 1 and 2.
        ''' </summary>
        Public Overloads Property R28_TfrAssente() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_020.R28_TfrAssenteColumn), Me.dt740_020.R28_TfrAssenteColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Dim arTemp As String

                arTemp = "0|1|2"
                If arTemp.Contains(Value.ToString) Then
                    Me.SetField(Me(Me.dt740_020.R28_TfrAssenteColumn), Value, Me.dt740_020.R28_TfrAssenteColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R28_TfrAssente della tabella 740_020", Value.ToString))
                End If
            End Set
        End Property
        ''' <summary>
        ''' Stored as free text even though it sits among Short and Long columns; no format is
        ''' enforced in this class.
        ''' </summary>
        Public Overloads Property R28_AzzGG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_020.R28_AzzGGColumn), Me.dt740_020.R28_AzzGGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)

                Me.SetField(Me(Me.dt740_020.R28_AzzGGColumn), Value, Me.dt740_020.R28_AzzGGColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' No validation is made before the write, so any Short, including a negative one, reaches
        ''' SetField.
        ''' </summary>
        Public Overloads Property R28_GGTot() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_020.R28_GGTotColumn), Me.dt740_020.R28_GGTotColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)

                Me.SetField(Me(Me.dt740_020.R28_GGTotColumn), Value, Me.dt740_020.R28_GGTotColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' R28 amount columns mirror the R27 pairs, each with a read/write property and a read-only
        ''' flag overload over one cell.
        ''' </summary>
        Public Overloads Property R28_Redd() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R28_ReddColumn), Me.dt740_020.R28_ReddColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_020.R28_ReddColumn), Value, Me.dt740_020.R28_ReddColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R28_Redd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R28_ReddColumn), Me.dt740_020.R28_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The accepted codes here skip 4, so the set differs from R28_CodPen's list; each coded
        ''' column keeps its own string, and these must be edited one by one.
        ''' </summary>
        Public Overloads Property R28_ReddEsteri() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_020.R28_ReddEsteriColumn), Me.dt740_020.R28_ReddEsteriColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Dim arTemp As String

                ' Example trace: Value 4 turns into "4", which is absent, so it is rejected; Value
                ' 6 turns into "6", which is present, so it is stored.
                arTemp = "0|1|2|3|5|6"
                If arTemp.Contains(Value.ToString) Then
                    Me.SetField(Me(Me.dt740_020.R28_ReddEsteriColumn), Value, Me.dt740_020.R28_ReddEsteriColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R28_ReddEsteri della tabella 740_020", Value.ToString))
                End If
            End Set
        End Property
        ''' <summary>
        ''' Unlike R27_Riten above, this column has the parameterless read/write property as well as
        ''' the flag overload.
        ''' </summary>
        Public Overloads Property R28_Riten() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R28_RitenColumn), Me.dt740_020.R28_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_020.R28_RitenColumn), Value, Me.dt740_020.R28_RitenColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R28_Riten(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R28_RitenColumn), Me.dt740_020.R28_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The getter uses the default flag False; the paired overload that follows exposes the
        ''' flag to callers.
        ''' </summary>
        Public Overloads Property R28_RITA() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R28_RITAColumn), Me.dt740_020.R28_RITAColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_020.R28_RITAColumn), Value, Me.dt740_020.R28_RITAColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R28_RITA(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R28_RITAColumn), Me.dt740_020.R28_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The same column object supplies both the indexed cell and the name string, so the two
        ''' stay consistent if the column is renamed in the table definition.
        ''' </summary>
        Public Overloads Property R28_AddReg() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R28_AddRegColumn), Me.dt740_020.R28_AddRegColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_020.R28_AddRegColumn), Value, Me.dt740_020.R28_AddRegColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R28_AddReg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R28_AddRegColumn), Me.dt740_020.R28_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' A plain pass-through pair; any conversion of null or missing cells is left to
        ''' GetFieldlong and SetField.
        ''' </summary>
        Public Overloads Property R28_Acc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R28_AccColumn), Me.dt740_020.R28_AccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_020.R28_AccColumn), Value, Me.dt740_020.R28_AccColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R28_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R28_AccColumn), Me.dt740_020.R28_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The final pair in the class; the read-only overload below returns the same stored cell
        ''' and differs only in the flag it passes.
        ''' </summary>
        Public Overloads Property R28_SaldoAddCom() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R28_SaldoAddComColumn), Me.dt740_020.R28_SaldoAddComColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_020.R28_SaldoAddComColumn), Value, Me.dt740_020.R28_SaldoAddComColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The caller's bolNegative is handed to GetFieldlong unchanged, as in every other
        ''' read-only overload in this class.
        ''' </summary>
        Public Overloads ReadOnly Property R28_SaldoAddCom(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R28_SaldoAddComColumn), Me.dt740_020.R28_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
