Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_620
    Inherits DataSetBase

    Partial Public Class _740_620Row
        Inherits DataRowBase

        ''' <summary>
        ''' The Long properties always pass False as the last argument to GetFieldlong. These
        ''' get_ functions pass the caller's flag instead, so code that needs the other setting
        ''' must call the function rather than the property.
        ''' </summary>
        Public Overloads ReadOnly Property R21_Riten(ByVal bolNegative As Boolean) As Long
            Get
            Return GetFieldlong(Me(dt740_620.R21_RitenColumn), dt740_620.R21_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The setter hands the value to SetField with no range or sign check in this code, so
        ''' any Long, negative included, is passed on for the column.
        ''' </summary>
        Public Overloads Property R21_RITA() As Long
            Get
                Return GetFieldlong(Me(dt740_620.R21_RITAColumn), dt740_620.R21_RITAColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_620.R21_RITAColumn), value, dt740_620.R21_RITAColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload has no setter, so an assignment such as R21_RITA(True) = 5 does not
        ''' compile, and every write to the column goes through the parameterless R21_RITA.
        ''' </summary>
        Public Overloads ReadOnly Property R21_RITA(ByVal bolNegative As Boolean) As Long
            Get
            Return GetFieldlong(Me(dt740_620.R21_RITAColumn), dt740_620.R21_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Visual Basic picks between the two R21_AddReg properties by their argument lists.
        ''' R21_AddReg with no arguments is the writable one and reads with False. R21_AddReg(flag)
        ''' is the read-only one.
        ''' </summary>
        Public Overloads Property R21_AddReg() As Long
            Get
                Return GetFieldlong(Me(dt740_620.R21_AddRegColumn), dt740_620.R21_AddRegColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writes touch no other R21 amount. Each Long property in this class reads and
                ' writes only its own column, so no total across columns is kept up to date here.
                SetField(Me(dt740_620.R21_AddRegColumn), value, dt740_620.R21_AddRegColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property R21_AddReg(ByVal bolNegative As Boolean) As Long
            Get
            Return GetFieldlong(Me(dt740_620.R21_AddRegColumn), dt740_620.R21_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each accessor names its column twice, once as the indexer key and once for ColumnName.
        ''' When a block such as R21_Acc is copied for R21_AccCor, both references must change
        ''' together in the getter, the setter and the overload. Otherwise the value and the name
        ''' passed to the helper describe different columns.
        ''' </summary>
        Public Overloads Property R21_Acc() As Long
            Get
                Return GetFieldlong(Me(dt740_620.R21_AccColumn), dt740_620.R21_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_620.R21_AccColumn), value, dt740_620.R21_AccColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property R21_Acc(ByVal bolNegative As Boolean) As Long
            Get
            ' R21_Acc(False) returns the same as R21_Acc(), because that getter passes False too.
            Return GetFieldlong(Me(dt740_620.R21_AccColumn), dt740_620.R21_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property R21_SaldoAddCom() As Long
            Get
                Return GetFieldlong(Me(dt740_620.R21_SaldoAddComColumn), dt740_620.R21_SaldoAddComColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' No sign or range check precedes SetField, so a negative amount is stored as
                ' given, as in R21_RITA.
                SetField(Me(dt740_620.R21_SaldoAddComColumn), value, dt740_620.R21_SaldoAddComColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property R21_SaldoAddCom(ByVal bolNegative As Boolean) As Long
            Get
            Return GetFieldlong(Me(dt740_620.R21_SaldoAddComColumn), dt740_620.R21_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property R21_AccCor() As Long
            Get
                Return GetFieldlong(Me(dt740_620.R21_AccCorColumn), dt740_620.R21_AccCorColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_620.R21_AccCorColumn), value, dt740_620.R21_AccCorColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property R21_AccCor(ByVal bolNegative As Boolean) As Long
            Get
            Return GetFieldlong(Me(dt740_620.R21_AccCorColumn), dt740_620.R21_AccCorColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike the coded R22 columns, this Short is stored without being compared against a
        ''' list of allowed values.
        ''' </summary>
        Public Property R21_CodTra390() As Short
            Get
                Return GetFieldShort(Me(dt740_620.R21_CodTra390Column), dt740_620.R21_CodTra390Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Because the parameter is Short, callers are limited to -32768 through 32767. A
                ' larger Integer or Long converted to Short by the caller fails in that
                ' conversion, before SetField runs.
                SetField(Me(dt740_620.R21_CodTra390Column), value, dt740_620.R21_CodTra390Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Nothing in this code links R21_Tra391 to R21_CodTra390 or checks the two columns against
        ''' each other. Each is read and written on its own.
        ''' </summary>
        Public Overloads Property R21_Tra391() As Long
            Get
                Return GetFieldlong(Me(dt740_620.R21_Tra391Column), dt740_620.R21_Tra391Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_620.R21_Tra391Column), value, dt740_620.R21_Tra391Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Being read-only, R21_Tra391(True) can appear only where a value is read, never as the
        ''' target of an assignment.
        ''' </summary>
        Public Overloads ReadOnly Property R21_Tra391(ByVal bolNegative As Boolean) As Long
            Get
            Return GetFieldlong(Me(dt740_620.R21_Tra391Column), dt740_620.R21_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property R21_QuoReddEse() As Long
            Get
                Return GetFieldlong(Me(dt740_620.R21_QuoReddEseColumn), dt740_620.R21_QuoReddEseColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_620.R21_QuoReddEseColumn), value, dt740_620.R21_QuoReddEseColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property R21_QuoReddEse(ByVal bolNegative As Boolean) As Long
            Get
            Return GetFieldlong(Me(dt740_620.R21_QuoReddEseColumn), dt740_620.R21_QuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property R21_Ese463() As Long
            Get
                Return GetFieldlong(Me(dt740_620.R21_Ese463Column), dt740_620.R21_Ese463Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_620.R21_Ese463Column), value, dt740_620.R21_Ese463Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property R21_Ese463(ByVal bolNegative As Boolean) As Long
            Get
            Return GetFieldlong(Me(dt740_620.R21_Ese463Column), dt740_620.R21_Ese463Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property R21_RedLav721() As Long
            Get
                Return GetFieldlong(Me(dt740_620.R21_RedLav721Column), dt740_620.R21_RedLav721Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_620.R21_RedLav721Column), value, dt740_620.R21_RedLav721Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property R21_RedLav721(ByVal bolNegative As Boolean) As Long
            Get
            ' The flag given to R21_RedLav721(flag) reaches GetFieldlong unchanged. This property
            ' adds no handling of its own around it.
            Return GetFieldlong(Me(dt740_620.R21_RedLav721Column), dt740_620.R21_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property R21_Bonus723() As Long
            Get
                Return GetFieldlong(Me(dt740_620.R21_Bonus723Column), dt740_620.R21_Bonus723Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_620.R21_Bonus723Column), value, dt740_620.R21_Bonus723Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property R21_Bonus723(ByVal bolNegative As Boolean) As Long
            Get
            Return GetFieldlong(Me(dt740_620.R21_Bonus723Column), dt740_620.R21_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short columns are read through GetFieldShort, which takes no sign flag, and they
        ''' have no get_ function.
        ''' </summary>
        Public Property R21_GGBonus726() As Short
            Get
                Return GetFieldShort(Me(dt740_620.R21_GGBonus726Column), dt740_620.R21_GGBonus726Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Nothing bounds this value beyond the Short range, so zero and negative values
                ' are written like any other.
                SetField(Me(dt740_620.R21_GGBonus726Column), value, dt740_620.R21_GGBonus726Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String values go to SetField as given; no length or content check is made here.
        ''' </summary>
        Public Property R21_DaCU() As String
            Get
                ' GetFieldString receives the cell and the column name, as the number helpers do,
                ' but with no flag argument.
                Return GetFieldString(Me(dt740_620.R21_DaCUColumn), dt740_620.R21_DaCUColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_620.R21_DaCUColumn), value, dt740_620.R21_DaCUColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Coded columns are checked in the setter only. The getter returns whatever is stored,
        ''' so values put into the row by any other route than this setter are returned without
        ''' a check.
        ''' </summary>
        Public Property R22_CodPen() As Short
            Get
                Return GetFieldShort(Me(dt740_620.R22_CodPenColumn), dt740_620.R22_CodPenColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' This is a substring test on the value's decimal text, not a split on "|". No
                ' two digits sit next to each other in the list, so only the single digits 0,
                ' 1, 2, 3, 4, 7, 8 and 9 match; 5, 6, 10 and -1 are all rejected.
                If "0|1|2|3|4|7|8|9".Contains(value.ToString) Then
                    ' This line is reached only when the value's text is found in the list. For
                    ' example, 7 gives "7", which occurs in the list, so it is written. 6 gives
                    ' "6", which does not occur, so the Else branch runs instead.
                    SetField(Me(dt740_620.R22_CodPenColumn), value, dt740_620.R22_CodPenColumn.ColumnName)
                Else
                    ' A rejected value is not written, so the column keeps its previous
                    ' content. The caller gets no exception and no return flag. The only
                    ' signal is this modal message box, which blocks until the user closes it.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R22_CodPen della tabella 740_620", value.ToString))
                End If
            End Set
        End Property

        ''' <summary>
        ''' The allowed codes exist only in the literal inside the setter. The message ties them
        ''' to the combo bound to this column, so a change to that combo's items has to be
        ''' repeated in the literal.
        ''' </summary>
        Public Property R22_TfrAssente() As Short
            Get
                Return GetFieldShort(Me(dt740_620.R22_TfrAssenteColumn), dt740_620.R22_TfrAssenteColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Only 0, 1 and 2 are stored, under the same substring test. For example, 12
                ' is rejected because the text "12" does not occur in "0|1|2".
                If "0|1|2".Contains(value.ToString) Then
                    ' For 0, 1 or 2 the text is found and the value is written. No other value
                    ' reaches SetField from this setter.
                    SetField(Me(dt740_620.R22_TfrAssenteColumn), value, dt740_620.R22_TfrAssenteColumn.ColumnName)
                Else
                    ' The refusal behaves as in R22_CodPen: nothing is written and nothing is
                    ' thrown. Code that sets several columns in sequence carries on after the box
                    ' closes, leaving this column with its old value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R22_TfrAssente della tabella 740_620", value.ToString))
                End If
            End Set
        End Property

        ''' <summary>
        ''' Unlike the coded Short columns around it, this String column has no allowed-value list
        ''' in its setter.
        ''' </summary>
        Public Property R22_AzzGG() As String
            Get
                Return GetFieldString(Me(dt740_620.R22_AzzGGColumn), dt740_620.R22_AzzGGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_620.R22_AzzGGColumn), value, dt740_620.R22_AzzGGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Any Short is written here unchecked, zero and negatives included. No check ties this
        ''' column to R21_GGBonus726 or to any other column.
        ''' </summary>
        Public Property R22_GGTot() As Short
            Get
                Return GetFieldShort(Me(dt740_620.R22_GGTotColumn), dt740_620.R22_GGTotColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt740_620.R22_GGTotColumn), value, dt740_620.R22_GGTotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each R22 Long amount here has the same pair as in R21: a read/write property that reads
        ''' with False, and a read-only overload that takes the caller's flag.
        ''' </summary>
        Public Overloads Property R22_Redd() As Long
            Get
                Return GetFieldlong(Me(dt740_620.R22_ReddColumn), dt740_620.R22_ReddColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_620.R22_ReddColumn), value, dt740_620.R22_ReddColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passing False to this read-only overload gives the same result as the parameterless
        ''' R22_Redd getter above.
        ''' </summary>
        Public Overloads ReadOnly Property R22_Redd(ByVal bolNegative As Boolean) As Long
            Get
            Return GetFieldlong(Me(dt740_620.R22_ReddColumn), dt740_620.R22_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R22_ReddEsteri() As Short
            Get
                ' The getter returns whatever the cell holds. A 4 stored by another route comes
                ' back here even though this setter would refuse it.
                Return GetFieldShort(Me(dt740_620.R22_ReddEsteriColumn), dt740_620.R22_ReddEsteriColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Only 0, 1, 2, 3, 5 and 6 pass. 4 is not in this list, so setting 4 shows the
                ' message and leaves the column unchanged.
                If "0|1|2|3|5|6".Contains(value.ToString) Then
                    ' SetField sees only values that passed the list. For instance, 6 gives "6",
                    ' which the substring search finds, so 6 is stored.
                    SetField(Me(dt740_620.R22_ReddEsteriColumn), value, dt740_620.R22_ReddEsteriColumn.ColumnName)
                Else
                    ' String.Format puts the refused value into the text, so setting 10 shows 10
                    ' in the message along with this column and table.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R22_ReddEsteri della tabella 740_620", value.ToString))
                End If
            End Set
        End Property

        ''' <summary>
        ''' R22_Riten stores any Long. The allowed-value lists used by the Short code columns do not
        ''' apply to the amounts.
        ''' </summary>
        Public Overloads Property R22_Riten() As Long
            Get
                Return GetFieldlong(Me(dt740_620.R22_RitenColumn), dt740_620.R22_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_620.R22_RitenColumn), value, dt740_620.R22_RitenColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property R22_Riten(ByVal bolNegative As Boolean) As Long
            Get
            Return GetFieldlong(Me(dt740_620.R22_RitenColumn), dt740_620.R22_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' R22_RITA, like R21_RITA, stores any Long without a check. The R21 and R22 versions are
        ''' separate columns with their own column objects in dt740_620.
        ''' </summary>
        Public Overloads Property R22_RITA() As Long
            Get
                Return GetFieldlong(Me(dt740_620.R22_RITAColumn), dt740_620.R22_RITAColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_620.R22_RITAColumn), value, dt740_620.R22_RITAColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property R22_RITA(ByVal bolNegative As Boolean) As Long
            Get
            Return GetFieldlong(Me(dt740_620.R22_RITAColumn), dt740_620.R22_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property R22_AddReg() As Long
            Get
                Return GetFieldlong(Me(dt740_620.R22_AddRegColumn), dt740_620.R22_AddRegColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_620.R22_AddRegColumn), value, dt740_620.R22_AddRegColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property R22_AddReg(ByVal bolNegative As Boolean) As Long
            Get
            ' GetFieldlong gets the caller's flag here. With False the result equals R22_AddReg().
            Return GetFieldlong(Me(dt740_620.R22_AddRegColumn), dt740_620.R22_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property R22_Acc() As Long
            Get
                Return GetFieldlong(Me(dt740_620.R22_AccColumn), dt740_620.R22_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_620.R22_AccColumn), value, dt740_620.R22_AccColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property R22_Acc(ByVal bolNegative As Boolean) As Long
            Get
            Return GetFieldlong(Me(dt740_620.R22_AccColumn), dt740_620.R22_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property R22_SaldoAddCom() As Long
            Get
                Return GetFieldlong(Me(dt740_620.R22_SaldoAddComColumn), dt740_620.R22_SaldoAddComColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField receives the cell's current value first, then the new value, then the
                ' column name. Every setter in this class uses this same argument order.
                SetField(Me(dt740_620.R22_SaldoAddComColumn), value, dt740_620.R22_SaldoAddComColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property R22_SaldoAddCom(ByVal bolNegative As Boolean) As Long
            Get
            ' Like the other flag overloads here, this one is read-only, and GetFieldlong receives
            ' the caller's flag as its last argument.
            Return GetFieldlong(Me(dt740_620.R22_SaldoAddComColumn), dt740_620.R22_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
