' Adds typed accessors to the _740_620Row rows of this dataset, each reading or writing one column
' that is reached through the row's dt740_620 table reference. Reads go through the base-class
' helper that matches the property type (GetFieldlong, GetFieldShort or GetFieldString), and every
' write goes through SetField with the current cell, the new value and the column name. Every
' Int64 column has two forms: a read-write property that passes the literal False as the third
' GetFieldlong argument, and a read-only overload that forwards the caller's bolNegative instead.
' Three Int16 setters first test the value against a pipe-separated list of codes. If the test
' fails, they show a message box and leave the column unchanged.
Partial Public Class ds740_620
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_620Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Read-write Int64 accessor for R22_AccCorColumn. The column is named again in the
        ''' bolNegative overload below, so changing the column means editing both properties.
        ''' </summary>
        Public Property R22_AccCor() As System.Int64
            Get
                ' Me(column) gives the current cell and the column name travels with it. The
                ' literal False fills the bolNegative slot, so this getter returns the same result
                ' as R22_AccCor(False).
                Return MyBase.GetFieldlong(Me(Me.dt740_620.R22_AccCorColumn), Me.dt740_620.R22_AccCorColumn.ColumnName, False)

            End Get

            Set(ByVal value As System.Int64)
                ' SetField receives the same cell the getter reads, plus the new value and the
                ' column name. No code list is checked here, unlike the R23_CodPen, R23_TfrAssente
                ' and R23_ReddEsteri setters.
                MyBase.SetField(Me(Me.dt740_620.R22_AccCorColumn), value, Me.dt740_620.R22_AccCorColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' Overloads the property by parameter, so callers write R22_AccCor(True) to send True
        ''' through to GetFieldlong. Being ReadOnly, it has no setter, and assignment always goes
        ''' through the parameterless form.
        ''' </summary>
        Public ReadOnly Property R22_AccCor(ByVal bolNegative As Boolean) As System.Int64
            Get
                ' Differs from the plain getter only in passing bolNegative where that one passes
                ' False.
                Return MyBase.GetFieldlong(Me(Me.dt740_620.R22_AccCorColumn), Me.dt740_620.R22_AccCorColumn.ColumnName, bolNegative)

            End Get
        End Property

        ''' <summary>
        ''' Int16 columns are read through GetFieldShort, which takes no flag, so none of them has a
        ''' bolNegative overload.
        ''' </summary>
        Public Property R22_CodTra390() As System.Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_620.R22_CodTra390Column), Me.dt740_620.R22_CodTra390Column.ColumnName)

            End Get

            Set(ByVal value As System.Int16)
                ' Any Int16 value is stored as given, with no code list applied.
                MyBase.SetField(Me(Me.dt740_620.R22_CodTra390Column), value, Me.dt740_620.R22_CodTra390Column.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' Same plain/overload pair as R22_AccCor, bound to R22_Tra391Column.
        ''' </summary>
        Public Property R22_Tra391() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_620.R22_Tra391Column), Me.dt740_620.R22_Tra391Column.ColumnName, False)

            End Get

            Set(ByVal value As System.Int64)
                MyBase.SetField(Me(Me.dt740_620.R22_Tra391Column), value, Me.dt740_620.R22_Tra391Column.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' Forwards the caller's flag for R22_Tra391Column and has no setter.
        ''' </summary>
        Public ReadOnly Property R22_Tra391(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_620.R22_Tra391Column), Me.dt740_620.R22_Tra391Column.ColumnName, bolNegative)

            End Get
        End Property

        ''' <summary>
        ''' Int64 pair bound to R22_QuoReddEseColumn. The getter fixes the flag at False.
        ''' </summary>
        Public Property R22_QuoReddEse() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_620.R22_QuoReddEseColumn), Me.dt740_620.R22_QuoReddEseColumn.ColumnName, False)

            End Get

            Set(ByVal value As System.Int64)
                MyBase.SetField(Me(Me.dt740_620.R22_QuoReddEseColumn), value, Me.dt740_620.R22_QuoReddEseColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' Flag-forwarding overload of R22_QuoReddEse.
        ''' </summary>
        Public ReadOnly Property R22_QuoReddEse(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_620.R22_QuoReddEseColumn), Me.dt740_620.R22_QuoReddEseColumn.ColumnName, bolNegative)

            End Get
        End Property

        ''' <summary>
        ''' Int64 pair bound to R22_Ese463Column, built the same way as the others.
        ''' </summary>
        Public Property R22_Ese463() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_620.R22_Ese463Column), Me.dt740_620.R22_Ese463Column.ColumnName, False)

            End Get

            Set(ByVal value As System.Int64)
                MyBase.SetField(Me(Me.dt740_620.R22_Ese463Column), value, Me.dt740_620.R22_Ese463Column.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' Passes bolNegative through for R22_Ese463Column.
        ''' </summary>
        Public ReadOnly Property R22_Ese463(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_620.R22_Ese463Column), Me.dt740_620.R22_Ese463Column.ColumnName, bolNegative)

            End Get
        End Property

        ''' <summary>
        ''' Int64 pair bound to R22_RedLav721Column.
        ''' </summary>
        Public Property R22_RedLav721() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_620.R22_RedLav721Column), Me.dt740_620.R22_RedLav721Column.ColumnName, False)

            End Get

            Set(ByVal value As System.Int64)
                MyBase.SetField(Me(Me.dt740_620.R22_RedLav721Column), value, Me.dt740_620.R22_RedLav721Column.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that forwards bolNegative for R22_RedLav721Column.
        ''' </summary>
        Public ReadOnly Property R22_RedLav721(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_620.R22_RedLav721Column), Me.dt740_620.R22_RedLav721Column.ColumnName, bolNegative)

            End Get
        End Property

        ''' <summary>
        ''' Int64 pair bound to R22_Bonus723Column.
        ''' </summary>
        Public Property R22_Bonus723() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_620.R22_Bonus723Column), Me.dt740_620.R22_Bonus723Column.ColumnName, False)

            End Get

            Set(ByVal value As System.Int64)
                MyBase.SetField(Me(Me.dt740_620.R22_Bonus723Column), value, Me.dt740_620.R22_Bonus723Column.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' Flag-forwarding overload of R22_Bonus723.
        ''' </summary>
        Public ReadOnly Property R22_Bonus723(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_620.R22_Bonus723Column), Me.dt740_620.R22_Bonus723Column.ColumnName, bolNegative)

            End Get
        End Property

        ''' <summary>
        ''' Int16 column read with GetFieldShort. Its setter stores any value without a list check.
        ''' </summary>
        Public Property R22_GGBonus726() As System.Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_620.R22_GGBonus726Column), Me.dt740_620.R22_GGBonus726Column.ColumnName)

            End Get

            Set(ByVal value As System.Int16)
                MyBase.SetField(Me(Me.dt740_620.R22_GGBonus726Column), value, Me.dt740_620.R22_GGBonus726Column.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' String column read through GetFieldString, the only helper used here for text columns.
        ''' </summary>
        Public Property R22_DaCU() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_620.R22_DaCUColumn), Me.dt740_620.R22_DaCUColumn.ColumnName)

            End Get

            Set(ByVal value As System.String)
                ' The string goes to SetField as given, and this property adds no length or
                ' content check.
                MyBase.SetField(Me(Me.dt740_620.R22_DaCUColumn), value, Me.dt740_620.R22_DaCUColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' Coded Int16 column. Its setter accepts only the codes listed in its guard.
        ''' </summary>
        Public Property R23_CodPen() As System.Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_620.R23_CodPenColumn), Me.dt740_620.R23_CodPenColumn.ColumnName)

            End Get

            Set(ByVal value As System.Int16)
                ' The guard is a substring search on the decimal text of value. 3 gives "3", which
                ' is found, so the value is stored. 5 gives "5", which is absent, so it is
                ' rejected. 10 gives "10", which never appears because a pipe separates each
                ' listed digit, so it is rejected too. The same holds for -1.
                If Not "0|1|2|3|4|7|8|9".Contains(value.ToString) Then
                    ' A rejected value only raises a modal MsgBox. No exception is thrown, so the
                    ' caller carries on and the column keeps its previous value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R23_CodPen della tabella 740_620", _
                        value.ToString))
                Else
                    ' SetField is reached only after the substring test succeeds.
                    MyBase.SetField(Me(Me.dt740_620.R23_CodPenColumn), value, Me.dt740_620.R23_CodPenColumn.ColumnName)
                End If

            End Set
        End Property

        ''' <summary>
        ''' Coded Int16 column limited to 0, 1 and 2 by its setter.
        ''' </summary>
        Public Property R23_TfrAssente() As System.Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_620.R23_TfrAssenteColumn), Me.dt740_620.R23_TfrAssenteColumn.ColumnName)

            End Get

            Set(ByVal value As System.Int16)
                ' Same substring test as R23_CodPen. 2 matches "2" and is stored, while 3 finds no
                ' match and triggers the message.
                If Not "0|1|2".Contains(value.ToString) Then
                    ' As with R23_CodPen, rejection is reported only through the dialog and
                    ' nothing is written.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R23_TfrAssente della tabella 740_620", _
                        value.ToString))
                Else
                    ' Runs only for 0, 1 or 2.
                    MyBase.SetField(Me(Me.dt740_620.R23_TfrAssenteColumn), value, Me.dt740_620.R23_TfrAssenteColumn.ColumnName)
                End If

            End Set
        End Property

        ''' <summary>
        ''' String column with no validation in either direction.
        ''' </summary>
        Public Property R23_AzzGG() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_620.R23_AzzGGColumn), Me.dt740_620.R23_AzzGGColumn.ColumnName)

            End Get

            Set(ByVal value As System.String)
                MyBase.SetField(Me(Me.dt740_620.R23_AzzGGColumn), value, Me.dt740_620.R23_AzzGGColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' Plain Int16 column. Unlike its coded neighbours, it has no code list.
        ''' </summary>
        Public Property R23_GGTot() As System.Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_620.R23_GGTotColumn), Me.dt740_620.R23_GGTotColumn.ColumnName)

            End Get

            Set(ByVal value As System.Int16)
                MyBase.SetField(Me(Me.dt740_620.R23_GGTotColumn), value, Me.dt740_620.R23_GGTotColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' Int64 pair bound to R23_ReddColumn, with False as the fixed flag.
        ''' </summary>
        Public Property R23_Redd() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_620.R23_ReddColumn), Me.dt740_620.R23_ReddColumn.ColumnName, False)

            End Get

            Set(ByVal value As System.Int64)
                MyBase.SetField(Me(Me.dt740_620.R23_ReddColumn), value, Me.dt740_620.R23_ReddColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' Forwards bolNegative for R23_ReddColumn.
        ''' </summary>
        Public ReadOnly Property R23_Redd(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_620.R23_ReddColumn), Me.dt740_620.R23_ReddColumn.ColumnName, bolNegative)

            End Get
        End Property

        ''' <summary>
        ''' Coded Int16 column. The list skips 4, so that value is refused.
        ''' </summary>
        Public Property R23_ReddEsteri() As System.Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_620.R23_ReddEsteriColumn), Me.dt740_620.R23_ReddEsteriColumn.ColumnName)

            End Get

            Set(ByVal value As System.Int16)
                ' 5 matches "5" and is stored, while 4 matches nothing in "0|1|2|3|5|6" and raises
                ' the message box.
                If Not "0|1|2|3|5|6".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R23_ReddEsteri della tabella 740_620", _
                        value.ToString))
                Else
                    ' Stores the value only when it passes the code list above.
                    MyBase.SetField(Me(Me.dt740_620.R23_ReddEsteriColumn), value, Me.dt740_620.R23_ReddEsteriColumn.ColumnName)
                End If

            End Set
        End Property

        ''' <summary>
        ''' Int64 pair bound to R23_RitenColumn.
        ''' </summary>
        Public Property R23_Riten() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_620.R23_RitenColumn), Me.dt740_620.R23_RitenColumn.ColumnName, False)

            End Get

            Set(ByVal value As System.Int64)
                MyBase.SetField(Me(Me.dt740_620.R23_RitenColumn), value, Me.dt740_620.R23_RitenColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' Flag-forwarding overload of R23_Riten.
        ''' </summary>
        Public ReadOnly Property R23_Riten(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_620.R23_RitenColumn), Me.dt740_620.R23_RitenColumn.ColumnName, bolNegative)

            End Get
        End Property

        ''' <summary>
        ''' Int64 pair bound to R23_RITAColumn.
        ''' </summary>
        Public Property R23_RITA() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_620.R23_RITAColumn), Me.dt740_620.R23_RITAColumn.ColumnName, False)

            End Get

            Set(ByVal value As System.Int64)
                MyBase.SetField(Me(Me.dt740_620.R23_RITAColumn), value, Me.dt740_620.R23_RITAColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' Passes the caller's flag for R23_RITAColumn and has no setter.
        ''' </summary>
        Public ReadOnly Property R23_RITA(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_620.R23_RITAColumn), Me.dt740_620.R23_RITAColumn.ColumnName, bolNegative)

            End Get
        End Property

        ''' <summary>
        ''' Int64 pair bound to R23_AddRegColumn.
        ''' </summary>
        Public Property R23_AddReg() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_620.R23_AddRegColumn), Me.dt740_620.R23_AddRegColumn.ColumnName, False)

            End Get

            Set(ByVal value As System.Int64)
                MyBase.SetField(Me(Me.dt740_620.R23_AddRegColumn), value, Me.dt740_620.R23_AddRegColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' Read-only overload of R23_AddReg.
        ''' </summary>
        Public ReadOnly Property R23_AddReg(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_620.R23_AddRegColumn), Me.dt740_620.R23_AddRegColumn.ColumnName, bolNegative)

            End Get
        End Property

        ''' <summary>
        ''' Int64 pair bound to R23_AccColumn.
        ''' </summary>
        Public Property R23_Acc() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_620.R23_AccColumn), Me.dt740_620.R23_AccColumn.ColumnName, False)

            End Get

            Set(ByVal value As System.Int64)
                MyBase.SetField(Me(Me.dt740_620.R23_AccColumn), value, Me.dt740_620.R23_AccColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' Forwards bolNegative for R23_AccColumn.
        ''' </summary>
        Public ReadOnly Property R23_Acc(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_620.R23_AccColumn), Me.dt740_620.R23_AccColumn.ColumnName, bolNegative)

            End Get
        End Property

        ''' <summary>
        ''' Int64 pair bound to R23_SaldoAddComColumn.
        ''' </summary>
        Public Property R23_SaldoAddCom() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_620.R23_SaldoAddComColumn), Me.dt740_620.R23_SaldoAddComColumn.ColumnName, False)

            End Get

            Set(ByVal value As System.Int64)
                MyBase.SetField(Me(Me.dt740_620.R23_SaldoAddComColumn), value, Me.dt740_620.R23_SaldoAddComColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' Flag-forwarding overload of R23_SaldoAddCom.
        ''' </summary>
        Public ReadOnly Property R23_SaldoAddCom(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_620.R23_SaldoAddComColumn), Me.dt740_620.R23_SaldoAddComColumn.ColumnName, bolNegative)

            End Get
        End Property

        ''' <summary>
        ''' Same layout as R22_AccCor, but bound to R23_AccCorColumn. The two properties read
        ''' separate columns.
        ''' </summary>
        Public Property R23_AccCor() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_620.R23_AccCorColumn), Me.dt740_620.R23_AccCorColumn.ColumnName, False)

            End Get

            Set(ByVal value As System.Int64)
                MyBase.SetField(Me(Me.dt740_620.R23_AccCorColumn), value, Me.dt740_620.R23_AccCorColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' Forwards bolNegative for R23_AccCorColumn.
        ''' </summary>
        Public ReadOnly Property R23_AccCor(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_620.R23_AccCorColumn), Me.dt740_620.R23_AccCorColumn.ColumnName, bolNegative)

            End Get
        End Property

        ''' <summary>
        ''' Int16 column with no code list, matching R22_CodTra390 but bound to its own column.
        ''' </summary>
        Public Property R23_CodTra390() As System.Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_620.R23_CodTra390Column), Me.dt740_620.R23_CodTra390Column.ColumnName)

            End Get

            Set(ByVal value As System.Int16)
                MyBase.SetField(Me(Me.dt740_620.R23_CodTra390Column), value, Me.dt740_620.R23_CodTra390Column.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' Int64 pair bound to R23_Tra391Column.
        ''' </summary>
        Public Property R23_Tra391() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_620.R23_Tra391Column), Me.dt740_620.R23_Tra391Column.ColumnName, False)

            End Get

            Set(ByVal value As System.Int64)
                MyBase.SetField(Me(Me.dt740_620.R23_Tra391Column), value, Me.dt740_620.R23_Tra391Column.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' Read-only overload of R23_Tra391.
        ''' </summary>
        Public ReadOnly Property R23_Tra391(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_620.R23_Tra391Column), Me.dt740_620.R23_Tra391Column.ColumnName, bolNegative)

            End Get
        End Property

        ''' <summary>
        ''' Int64 pair bound to R23_QuoReddEseColumn.
        ''' </summary>
        Public Property R23_QuoReddEse() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_620.R23_QuoReddEseColumn), Me.dt740_620.R23_QuoReddEseColumn.ColumnName, False)

            End Get

            Set(ByVal value As System.Int64)
                MyBase.SetField(Me(Me.dt740_620.R23_QuoReddEseColumn), value, Me.dt740_620.R23_QuoReddEseColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' Forwards bolNegative for R23_QuoReddEseColumn.
        ''' </summary>
        Public ReadOnly Property R23_QuoReddEse(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_620.R23_QuoReddEseColumn), Me.dt740_620.R23_QuoReddEseColumn.ColumnName, bolNegative)

            End Get
        End Property

        ''' <summary>
        ''' Last Int64 pair in the row, bound to R23_Ese463Column.
        ''' </summary>
        Public Property R23_Ese463() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_620.R23_Ese463Column), Me.dt740_620.R23_Ese463Column.ColumnName, False)

            End Get

            Set(ByVal value As System.Int64)
                MyBase.SetField(Me(Me.dt740_620.R23_Ese463Column), value, Me.dt740_620.R23_Ese463Column.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' Flag-forwarding overload of R23_Ese463. Like the others, it has no setter.
        ''' </summary>
        Public ReadOnly Property R23_Ese463(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_620.R23_Ese463Column), Me.dt740_620.R23_Ese463Column.ColumnName, bolNegative)

            End Get
        End Property

    End Class

End Class
