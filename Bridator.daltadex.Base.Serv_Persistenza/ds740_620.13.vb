' Typed accessors on the nested _740_620Row class expose the R16_ and R17_ columns of dt740_620 as
' Long, Short or String properties, passing each cell and its column name to the read and write
' helpers of DataRowBase. Most Long columns come as a pair sharing one name: a read-only overload
' that forwards a caller-chosen bolNegative flag to GetFieldlong, and a read/write overload whose
' getter fixes that flag at False. Short and String columns get a single read/write property with
' no flag. Three Short setters check the value against a fixed list and, on a miss, show a message
' box and leave the cell unchanged.
Partial Public Class ds740_620
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_620Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' R16_Riten appears only in this flagged read-only form, with no parameterless read/write
        ''' overload next to it. The result is whatever GetFieldlong returns for the cell with the
        ''' bolNegative value the caller passes.
        ''' </summary>
        Public Overloads ReadOnly Property R16_Riten(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.R16_RitenColumn), dt740_620.R16_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Overloads lets this flagged member and the parameterless R16_RITA below share one name
        ''' because their parameter lists differ. R16_RITA(True) binds here, and R16_RITA with no
        ''' argument binds to the read/write form.
        ''' </summary>
        Public Overloads ReadOnly Property R16_RITA(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.R16_RITAColumn), dt740_620.R16_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter makes the same call as R16_RITA(False), so the two forms can only return
        ''' different values when a caller passes True.
        ''' </summary>
        Public Overloads Property R16_RITA() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.R16_RITAColumn), dt740_620.R16_RITAColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter hands Value straight to SetField with no range or sign check, so any
                ' Long reaches the row.
                MyBase.SetField(Me(dt740_620.R16_RITAColumn), Value, dt740_620.R16_RITAColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' R16_AddReg follows the same pattern as R16_RITA: a flagged read-only getter plus a
        ''' read/write property whose getter is the flagged call with False.
        ''' </summary>
        Public Overloads ReadOnly Property R16_AddReg(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.R16_AddRegColumn), dt740_620.R16_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property R16_AddReg() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.R16_AddRegColumn), dt740_620.R16_AddRegColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_620.R16_AddRegColumn), Value, dt740_620.R16_AddRegColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R16_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.R16_AccColumn), dt740_620.R16_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The parameterless R16_Acc getter equals R16_Acc(False). Code that needs the other
        ''' behaviour of GetFieldlong must call the flagged overload.
        ''' </summary>
        Public Overloads Property R16_Acc() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.R16_AccColumn), dt740_620.R16_AccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_620.R16_AccColumn), Value, dt740_620.R16_AccColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R16_SaldoAddCom(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.R16_SaldoAddComColumn), dt740_620.R16_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The setter writes through SetField with the column name alongside the cell, the same way
        ''' every setter in the class does.
        ''' </summary>
        Public Overloads Property R16_SaldoAddCom() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.R16_SaldoAddComColumn), dt740_620.R16_SaldoAddComColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_620.R16_SaldoAddComColumn), Value, dt740_620.R16_SaldoAddComColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R16_AccCor(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.R16_AccCorColumn), dt740_620.R16_AccCorColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property R16_AccCor() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.R16_AccCorColumn), dt740_620.R16_AccCorColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_620.R16_AccCorColumn), Value, dt740_620.R16_AccCorColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Short columns are read through GetFieldShort, which takes no bolNegative flag, so
        ''' R16_CodTra390 has one read/write property instead of a flagged pair.
        ''' </summary>
        Public Overloads Property R16_CodTra390() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_620.R16_CodTra390Column), dt740_620.R16_CodTra390Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Unlike the listed R17_ Short setters, this one applies no allowed-value check,
                ' so any Short, negatives included, is passed to SetField.
                MyBase.SetField(Me(dt740_620.R16_CodTra390Column), Value, dt740_620.R16_CodTra390Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R16_Tra391(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.R16_Tra391Column), dt740_620.R16_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property R16_Tra391() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.R16_Tra391Column), dt740_620.R16_Tra391Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_620.R16_Tra391Column), Value, dt740_620.R16_Tra391Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R16_QuoReddEse(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.R16_QuoReddEseColumn), dt740_620.R16_QuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property R16_QuoReddEse() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.R16_QuoReddEseColumn), dt740_620.R16_QuoReddEseColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_620.R16_QuoReddEseColumn), Value, dt740_620.R16_QuoReddEseColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R16_Ese463(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.R16_Ese463Column), dt740_620.R16_Ese463Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property R16_Ese463() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.R16_Ese463Column), dt740_620.R16_Ese463Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_620.R16_Ese463Column), Value, dt740_620.R16_Ese463Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R16_RedLav721(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.R16_RedLav721Column), dt740_620.R16_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property R16_RedLav721() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.R16_RedLav721Column), dt740_620.R16_RedLav721Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_620.R16_RedLav721Column), Value, dt740_620.R16_RedLav721Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property R16_Bonus723(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.R16_Bonus723Column), dt740_620.R16_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property R16_Bonus723() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.R16_Bonus723Column), dt740_620.R16_Bonus723Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_620.R16_Bonus723Column), Value, dt740_620.R16_Bonus723Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' R16_GGBonus726 is another unflagged Short, and its setter writes any Short value without
        ''' a list check.
        ''' </summary>
        Public Overloads Property R16_GGBonus726() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_620.R16_GGBonus726Column), dt740_620.R16_GGBonus726Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(dt740_620.R16_GGBonus726Column), Value, dt740_620.R16_GGBonus726Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This String column is read through GetFieldString, and the setter passes Value to
        ''' SetField unchanged. The property itself applies no length or content check.
        ''' </summary>
        Public Overloads Property R16_DaCU() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_620.R16_DaCUColumn), dt740_620.R16_DaCUColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_620.R16_DaCUColumn), Value, dt740_620.R16_DaCUColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The getter reads the cell as stored. Only the setter restricts values, so a value
        ''' written to the row by other means is returned here even if it is outside the list.
        ''' </summary>
        Public Overloads Property R17_CodPen() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_620.R17_CodPenColumn), dt740_620.R17_CodPenColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The test is a substring search for Value.ToString in the pipe-separated list. No
                ' two digits in the list are adjacent, so only the listed single digits match. For
                ' example, 7 gives "7" and passes, 5 gives "5" and fails, 12 gives "12" and fails,
                ' and -1 gives "-1" and fails.
                If Not "0|1|2|3|4|7|8|9".Contains(Value.ToString) Then
                    ' On rejection the user sees a modal box naming the value and the column.
                    ' MsgBox blocks until it is dismissed, and the caller gets no exception or
                    ' return value telling it the write was refused.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R17_CodPen della tabella 740_620", Value.ToString))
                    ' Exit Property returns before SetField runs, so the cell keeps whatever it
                    ' held before the assignment.
                    Exit Property
                End If
                MyBase.SetField(Me(dt740_620.R17_CodPenColumn), Value, dt740_620.R17_CodPenColumn.ColumnName)
            End Set
        End Property

        Public Overloads Property R17_TfrAssente() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_620.R17_TfrAssenteColumn), dt740_620.R17_TfrAssenteColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The same substring test is used with the list 0|1|2. For example, 2 passes,
                ' while 3 and 10 are rejected with the message box and the cell is left as it was.
                If Not "0|1|2".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R17_TfrAssente della tabella 740_620", Value.ToString))
                    Exit Property
                End If
                MyBase.SetField(Me(dt740_620.R17_TfrAssenteColumn), Value, dt740_620.R17_TfrAssenteColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is a plain String column with no validation on write.
        ''' </summary>
        Public Overloads Property R17_AzzGG() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_620.R17_AzzGGColumn), dt740_620.R17_AzzGGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_620.R17_AzzGGColumn), Value, dt740_620.R17_AzzGGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' R17_GGTot has no allowed-value list, unlike its Short neighbours R17_TfrAssente and
        ''' R17_ReddEsteri, so every Short value is written.
        ''' </summary>
        Public Overloads Property R17_GGTot() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_620.R17_GGTotColumn), dt740_620.R17_GGTotColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(dt740_620.R17_GGTotColumn), Value, dt740_620.R17_GGTotColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' R17_Redd follows the flagged read-only plus parameterless read/write pattern of the R16_
        ''' Long columns.
        ''' </summary>
        Public Overloads ReadOnly Property R17_Redd(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.R17_ReddColumn), dt740_620.R17_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property R17_Redd() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.R17_ReddColumn), dt740_620.R17_ReddColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_620.R17_ReddColumn), Value, dt740_620.R17_ReddColumn.ColumnName)
            End Set
        End Property

        Public Overloads Property R17_ReddEsteri() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_620.R17_ReddEsteriColumn), dt740_620.R17_ReddEsteriColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The list here is 0|1|2|3|5|6, which differs from the R17_CodPen list. For
                ' example, 4 is accepted by R17_CodPen but rejected here, and 5 is rejected there
                ' but accepted here.
                If Not "0|1|2|3|5|6".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R17_ReddEsteri della tabella 740_620", Value.ToString))
                    Exit Property
                End If
                MyBase.SetField(Me(dt740_620.R17_ReddEsteriColumn), Value, dt740_620.R17_ReddEsteriColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Unlike R16_Riten, R17_Riten has both the flagged read-only form and the parameterless
        ''' read/write form.
        ''' </summary>
        Public Overloads ReadOnly Property R17_Riten(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.R17_RitenColumn), dt740_620.R17_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter is equivalent to R17_Riten(False), and the setter writes any Long unchecked.
        ''' </summary>
        Public Overloads Property R17_Riten() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.R17_RitenColumn), dt740_620.R17_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_620.R17_RitenColumn), Value, dt740_620.R17_RitenColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' R17_RITA mirrors R16_RITA on the R17_RITAColumn, with the same flag handling.
        ''' </summary>
        Public Overloads ReadOnly Property R17_RITA(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.R17_RITAColumn), dt740_620.R17_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property R17_RITA() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.R17_RITAColumn), dt740_620.R17_RITAColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_620.R17_RITAColumn), Value, dt740_620.R17_RITAColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' R17_AddReg mirrors R16_AddReg. Each property reads and writes only its own column and
        ''' never derives one column from another.
        ''' </summary>
        Public Overloads ReadOnly Property R17_AddReg(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.R17_AddRegColumn), dt740_620.R17_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property R17_AddReg() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.R17_AddRegColumn), dt740_620.R17_AddRegColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_620.R17_AddRegColumn), Value, dt740_620.R17_AddRegColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The R17_Acc pair reads the same cell. The flagged form only differs from the
        ''' parameterless one when True is passed.
        ''' </summary>
        Public Overloads ReadOnly Property R17_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.R17_AccColumn), dt740_620.R17_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property R17_Acc() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.R17_AccColumn), dt740_620.R17_AccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_620.R17_AccColumn), Value, dt740_620.R17_AccColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' R17_SaldoAddCom mirrors R16_SaldoAddCom. Its flagged overload forwards bolNegative
        ''' unchanged to GetFieldlong.
        ''' </summary>
        Public Overloads ReadOnly Property R17_SaldoAddCom(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.R17_SaldoAddComColumn), dt740_620.R17_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The setter hands Value to SetField together with the column name, and the getter reads
        ''' it back through GetFieldlong with the flag fixed at False.
        ''' </summary>
        Public Overloads Property R17_SaldoAddCom() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_620.R17_SaldoAddComColumn), dt740_620.R17_SaldoAddComColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_620.R17_SaldoAddComColumn), Value, dt740_620.R17_SaldoAddComColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
