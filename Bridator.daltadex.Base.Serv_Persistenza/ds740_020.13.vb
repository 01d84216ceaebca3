' Typed accessors for one row of table 740_020, where each property reads or writes one column
' through helpers called on Me. A read passes the raw cell to GetFieldShort, GetFieldString or
' GetFieldlong, and writes the cell back only if that object no longer equals it. A write hands
' the current cell and the new value to SetField and always stores the object left in objField.
' Each Int64 column has two accessors: a read-write property that passes False as bolNegative, and
' a read-only indexed overload that lets the caller choose the flag. Every Int16 column accepts
' only a fixed set of codes and shows a message box for anything else instead of storing it. The
' C7 and C8 groups carry the same eight columns, while C8B has no AccontoCor, so a change to one
' accessor pattern usually has to be copied across all the groups.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_020
    Inherits DataSetBase

    Partial Public Class _740_020Row
        Inherits DataRowBase

        ''' <summary>
        ''' Proprietà legate alla colonna DatiModCU_II (short)
        ''' </summary>
        Public Property DatiModCU_II() As Int16
            Get
                ' The raw cell comes back as Object, and for a null column the DataRow indexer
                ' yields DBNull.Value; turning that into a number is left to GetFieldShort.
                ' Reading any cell of a Deleted row throws, so none of these accessors can be used
                ' on such a row.
                Dim objField As Object = Me(dt740_020.DatiModCU_IIColumn)
                ' shtValue is taken before the write-back below. The value returned is therefore
                ' the one GetFieldShort produced, even if a ColumnChanged handler alters the cell
                ' during the assignment.
                Dim shtValue As Int16 = Me.GetFieldShort(objField, Me.dt740_020.DatiModCU_IIColumn.ColumnName)
                ' The cell is written back only when objField no longer matches it, so a plain
                ' read of the property leaves the row alone and raises no ColumnChanging or
                ' ColumnChanged for this column. Whatever objField holds after GetFieldShort is
                ' what ends up stored.
                If Not Object.Equals(Me(dt740_020.DatiModCU_IIColumn), objField) Then Me(dt740_020.DatiModCU_IIColumn) = objField
                Return shtValue
            End Get
            Set(ByVal Value As Int16)
                ' The check is a substring search over the text "0|1", yet only 0 and 1 can pass.
                ' Value 1 gives "1", which is found, and Value 2 gives "2", which is not. Longer
                ' texts such as "10" or "-1" cannot match, because every pair of adjacent
                ' characters in "0|1" includes the bar.
                If Not "0|1".Contains(Value.ToString) Then
                    ' On a rejected value the setter shows the message box and then returns
                    ' normally. No exception reaches the caller and the cell keeps its previous
                    ' content, so a caller that needs to know must read the property back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna DatiModCU_II della tabella 740_020", Value.ToString))
                Else
                    ' Only accepted codes reach this point. objField starts as the current cell
                    ' and is handed to SetField together with the new value and the column name.
                    Dim objField As Object = Me(dt740_020.DatiModCU_IIColumn)
                    Me.SetField(objField, Value, Me.dt740_020.DatiModCU_IIColumn.ColumnName)
                    ' Unlike the getter, this assignment has no equality test before it. Every
                    ' accepted set goes through the row indexer and its column-change handling,
                    ' even when the code equals the stored one.
                    Me(dt740_020.DatiModCU_IIColumn) = objField
                End If
            End Set
        End Property

        ''' <summary>
        ''' Proprietà legate alla colonna C7_AssCon (string)
        ''' </summary>
        Public Property C7_AssCon() As String
            Get
                ' String columns follow the same read path as the numeric ones, with
                ' GetFieldString deciding what a DBNull cell turns into.
                Dim objField As Object = Me(dt740_020.C7_AssConColumn)
                Dim strValue As String = Me.GetFieldString(objField, Me.dt740_020.C7_AssConColumn.ColumnName)
                ' This write-back runs only when objField differs from the cell, so a plain read
                ' raises no column-change events, as in the other getters.
                If Not Object.Equals(Me(dt740_020.C7_AssConColumn), objField) Then Me(dt740_020.C7_AssConColumn) = objField
                ' strValue was produced before any write-back, so the string returned is
                ' GetFieldString's result even if the stored object was replaced.
                Return strValue
            End Get
            Set(ByVal Value As String)
                ' String columns have no allowed-value check. Any String, including Nothing, is
                ' handed to SetField, and how it is stored is up to that helper.
                Dim objField As Object = Me(dt740_020.C7_AssConColumn)
                Me.SetField(objField, Value, Me.dt740_020.C7_AssConColumn.ColumnName)
                ' The store is unconditional, so assigning the same string twice still passes
                ' through the row indexer both times.
                Me(dt740_020.C7_AssConColumn) = objField
            End Set
        End Property

        ''' <summary>
        ''' Proprietà legate alla colonna C7_Redd (long)
        ''' </summary>
        Public Property C7_Redd() As Int64
            Get
                ' Int64 columns keep the same read shape but take a third argument, and this
                ' parameterless form always passes False.
                Dim objField As Object = Me(dt740_020.C7_ReddColumn)
                ' With bolNegative False, this getter and C7_Redd(False) below make the identical
                ' call, so they return the same value for the same cell.
                Dim lngValue As Int64 = Me.GetFieldlong(objField, Me.dt740_020.C7_ReddColumn.ColumnName, False)
                ' Object.Equals on boxed numbers compares type as well as value. For example, a
                ' boxed Int32 of 100 is not equal to a stored boxed Int64 of 100, so such a
                ' replacement by the helper would cause the cell to be rewritten.
                If Not Object.Equals(Me(dt740_020.C7_ReddColumn), objField) Then Me(dt740_020.C7_ReddColumn) = objField
                Return lngValue
            End Get
            Set(ByVal Value As Int64)
                ' There is no setter taking bolNegative. Whatever sign the Int64 carries is handed
                ' to SetField as it is.
                Dim objField As Object = Me(dt740_020.C7_ReddColumn)
                Me.SetField(objField, Value, Me.dt740_020.C7_ReddColumn.ColumnName)
                ' objField starts as the current cell, so if SetField leaves it as it is, this
                ' line writes back the same object.
                Me(dt740_020.C7_ReddColumn) = objField
            End Set
        End Property

        ''' <summary>
        ''' Proprietà legate alla colonna C7_Redd (long)
        ''' </summary>
        Public ReadOnly Property C7_Redd(ByVal bolNegative As Boolean) As Int64
            Get
                ' VB resolves C7_Redd with no argument to the read-write property above, and
                ' C7_Redd(x) to this overload, which forwards x to GetFieldlong as bolNegative.
                Dim objField As Object = Me(dt740_020.C7_ReddColumn)
                ' This call differs from the parameterless getter only in this argument. Called
                ' with False it gives the same result, so any effect of True is decided inside
                ' GetFieldlong.
                Dim lngValue As Int64 = Me.GetFieldlong(objField, Me.dt740_020.C7_ReddColumn.ColumnName, bolNegative)
                ' A read through this overload can still write the cell when GetFieldlong changed
                ' objField. It is read-only only in the sense that it has no setter.
                If Not Object.Equals(Me(dt740_020.C7_ReddColumn), objField) Then Me(dt740_020.C7_ReddColumn) = objField
                Return lngValue
            End Get
        End Property

        ''' <summary>
        ''' Proprietà legate alla colonna C7_AltriDati (short)
        ''' </summary>
        Public Property C7_AltriDati() As Int16
            Get
                ' Same read and write-back pattern as DatiModCU_II: a plain read raises no
                ' column-change events for this column.
                Dim objField As Object = Me(dt740_020.C7_AltriDatiColumn)
                ' C7_AltriDati goes through GetFieldShort exactly like DatiModCU_II, so both
                ' columns share whatever value that helper gives for a null cell.
                Dim shtValue As Int16 = Me.GetFieldShort(objField, Me.dt740_020.C7_AltriDatiColumn.ColumnName)
                If Not Object.Equals(Me(dt740_020.C7_AltriDatiColumn), objField) Then Me(dt740_020.C7_AltriDatiColumn) = objField
                Return shtValue
            End Get
            Set(ByVal Value As Int16)
                ' The allowed codes here are 0, 1 and 5, and the substring test on "0|1|5" admits
                ' no others, because the bars keep any two digits apart. For example, Value 5
                ' passes, while Value 3 or 15 shows the message and leaves the cell as it was.
                If Not "0|1|5".Contains(Value.ToString) Then
                    ' The message names the column and table in its literal text. Copying this
                    ' setter for another column means editing this string too.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna C7_AltriDati della tabella 740_020", Value.ToString))
                Else
                    ' The order is the same as in the DatiModCU_II setter: read the cell, let
                    ' SetField work on it, then store objField.
                    Dim objField As Object = Me(dt740_020.C7_AltriDatiColumn)
                    Me.SetField(objField, Value, Me.dt740_020.C7_AltriDatiColumn.ColumnName)
                    Me(dt740_020.C7_AltriDatiColumn) = objField
                End If
            End Set
        End Property

        ''' <summary>
        ''' Proprietà legate alla colonna C7_Riten (long)
        ''' </summary>
        Public Property C7_Riten() As Int64
            Get
                ' The Riten column uses the Int64 pair pattern, and this read-write property fixes
                ' bolNegative at False.
                Dim objField As Object = Me(dt740_020.C7_RitenColumn)
                Dim lngValue As Int64 = Me.GetFieldlong(objField, Me.dt740_020.C7_RitenColumn.ColumnName, False)
                ' No write-back happens when GetFieldlong leaves objField equal to the cell.
                ' Reading this property inside a ColumnChanged handler for the same column
                ' therefore does not re-enter that handler through this line.
                If Not Object.Equals(Me(dt740_020.C7_RitenColumn), objField) Then Me(dt740_020.C7_RitenColumn) = objField
                Return lngValue
            End Get
            Set(ByVal Value As Int64)
                ' Writes go through SetField whatever sign Value has; only the read side has a
                ' bolNegative variant.
                Dim objField As Object = Me(dt740_020.C7_RitenColumn)
                Me.SetField(objField, Value, Me.dt740_020.C7_RitenColumn.ColumnName)
                Me(dt740_020.C7_RitenColumn) = objField
            End Set
        End Property

        ''' <summary>
        ''' Proprietà legate alla colonna C7_Riten (long)
        ''' </summary>
        Public ReadOnly Property C7_Riten(ByVal bolNegative As Boolean) As Int64
            Get
                ' Here the caller chooses the flag, but the cell read is the same one the
                ' parameterless C7_Riten reads.
                Dim objField As Object = Me(dt740_020.C7_RitenColumn)
                ' Passing False here reproduces the parameterless C7_Riten exactly.
                Dim lngValue As Int64 = Me.GetFieldlong(objField, Me.dt740_020.C7_RitenColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_020.C7_RitenColumn), objField) Then Me(dt740_020.C7_RitenColumn) = objField
                Return lngValue
            End Get
        End Property

        ''' <summary>
        ''' Proprietà legate alla colonna C7_AddReg (long)
        ''' </summary>
        Public Property C7_AddReg() As Int64
            Get
                ' AddReg is read like the other Int64 columns. Any change to GetFieldlong's
                ' parameters has to be applied to every one of these getters and to every indexed
                ' overload.
                Dim objField As Object = Me(dt740_020.C7_AddRegColumn)
                Dim lngValue As Int64 = Me.GetFieldlong(objField, Me.dt740_020.C7_AddRegColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_020.C7_AddRegColumn), objField) Then Me(dt740_020.C7_AddRegColumn) = objField
                Return lngValue
            End Get
            Set(ByVal Value As Int64)
                ' The current cell value is passed to SetField first, so SetField receives both
                ' the old object and the new Int64.
                Dim objField As Object = Me(dt740_020.C7_AddRegColumn)
                Me.SetField(objField, Value, Me.dt740_020.C7_AddRegColumn.ColumnName)
                Me(dt740_020.C7_AddRegColumn) = objField
            End Set
        End Property

        ''' <summary>
        ''' Proprietà legate alla colonna C7_AddReg (long)
        ''' </summary>
        Public ReadOnly Property C7_AddReg(ByVal bolNegative As Boolean) As Int64
            Get
                ' This is the indexed read of C7_AddReg, and bolNegative flows straight through to
                ' GetFieldlong.
                Dim objField As Object = Me(dt740_020.C7_AddRegColumn)
                Dim lngValue As Int64 = Me.GetFieldlong(objField, Me.dt740_020.C7_AddRegColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_020.C7_AddRegColumn), objField) Then Me(dt740_020.C7_AddRegColumn) = objField
                Return lngValue
            End Get
        End Property

        ''' <summary>
        ''' Proprietà legate alla colonna C7_Acconto (long)
        ''' </summary>
        Public Property C7_Acconto() As Int64
            Get
                ' Acconto follows the Int64 pair shape: this getter passes False, and the indexed
                ' overload passes the caller's flag.
                Dim objField As Object = Me(dt740_020.C7_AccontoColumn)
                Dim lngValue As Int64 = Me.GetFieldlong(objField, Me.dt740_020.C7_AccontoColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_020.C7_AccontoColumn), objField) Then Me(dt740_020.C7_AccontoColumn) = objField
                Return lngValue
            End Get
            Set(ByVal Value As Int64)
                ' The store is unconditional, so setting C7_Acconto to its current value still
                ' goes through the row indexer.
                Dim objField As Object = Me(dt740_020.C7_AccontoColumn)
                Me.SetField(objField, Value, Me.dt740_020.C7_AccontoColumn.ColumnName)
                Me(dt740_020.C7_AccontoColumn) = objField
            End Set
        End Property

        ''' <summary>
        ''' Proprietà legate alla colonna C7_Acconto (long)
        ''' </summary>
        Public ReadOnly Property C7_Acconto(ByVal bolNegative As Boolean) As Int64
            Get
                ' Both overloads of C7_Acconto read the same cell, so they can differ only when
                ' GetFieldlong treats True and False differently.
                Dim objField As Object = Me(dt740_020.C7_AccontoColumn)
                Dim lngValue As Int64 = Me.GetFieldlong(objField, Me.dt740_020.C7_AccontoColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_020.C7_AccontoColumn), objField) Then Me(dt740_020.C7_AccontoColumn) = objField
                Return lngValue
            End Get
        End Property

        ''' <summary>
        ''' Proprietà legate alla colonna C7_SaldoAddCom (long)
        ''' </summary>
        Public Property C7_SaldoAddCom() As Int64
            Get
                ' SaldoAddCom is another Int64 column with the same pair of accessors.
                Dim objField As Object = Me(dt740_020.C7_SaldoAddComColumn)
                Dim lngValue As Int64 = Me.GetFieldlong(objField, Me.dt740_020.C7_SaldoAddComColumn.ColumnName, False)
                ' Only an objField that GetFieldlong left unequal to the cell is ever assigned
                ' back here.
                If Not Object.Equals(Me(dt740_020.C7_SaldoAddComColumn), objField) Then Me(dt740_020.C7_SaldoAddComColumn) = objField
                Return lngValue
            End Get
            Set(ByVal Value As Int64)
                ' Int64 setters have no range check, so any Int64, including 0 or a negative
                ' amount, is handed to SetField.
                Dim objField As Object = Me(dt740_020.C7_SaldoAddComColumn)
                Me.SetField(objField, Value, Me.dt740_020.C7_SaldoAddComColumn.ColumnName)
                Me(dt740_020.C7_SaldoAddComColumn) = objField
            End Set
        End Property

        ''' <summary>
        ''' Proprietà legate alla colonna C7_SaldoAddCom (long)
        ''' </summary>
        Public ReadOnly Property C7_SaldoAddCom(ByVal bolNegative As Boolean) As Int64
            Get
                ' This is the indexed read of C7_SaldoAddCom, using the caller's bolNegative.
                Dim objField As Object = Me(dt740_020.C7_SaldoAddComColumn)
                Dim lngValue As Int64 = Me.GetFieldlong(objField, Me.dt740_020.C7_SaldoAddComColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_020.C7_SaldoAddComColumn), objField) Then Me(dt740_020.C7_SaldoAddComColumn) = objField
                Return lngValue
            End Get
        End Property

        ''' <summary>
        ''' Proprietà legate alla colonna C7_AccontoCor (long)
        ''' </summary>
        Public Property C7_AccontoCor() As Int64
            Get
                ' AccontoCor exists only in the C7 and C8 groups; C8B has no such property.
                Dim objField As Object = Me(dt740_020.C7_AccontoCorColumn)
                Dim lngValue As Int64 = Me.GetFieldlong(objField, Me.dt740_020.C7_AccontoCorColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_020.C7_AccontoCorColumn), objField) Then Me(dt740_020.C7_AccontoCorColumn) = objField
                Return lngValue
            End Get
            Set(ByVal Value As Int64)
                ' This setter has the same shape as the others: read the cell, call SetField,
                ' store objField.
                Dim objField As Object = Me(dt740_020.C7_AccontoCorColumn)
                Me.SetField(objField, Value, Me.dt740_020.C7_AccontoCorColumn.ColumnName)
                Me(dt740_020.C7_AccontoCorColumn) = objField
            End Set
        End Property

        ''' <summary>
        ''' Proprietà legate alla colonna C7_AccontoCor (long)
        ''' </summary>
        Public ReadOnly Property C7_AccontoCor(ByVal bolNegative As Boolean) As Int64
            Get
                ' This is the indexed overload of C7_AccontoCor, and with False it mirrors the
                ' parameterless getter.
                Dim objField As Object = Me(dt740_020.C7_AccontoCorColumn)
                Dim lngValue As Int64 = Me.GetFieldlong(objField, Me.dt740_020.C7_AccontoCorColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_020.C7_AccontoCorColumn), objField) Then Me(dt740_020.C7_AccontoCorColumn) = objField
                Return lngValue
            End Get
        End Property

        ''' <summary>
        ''' Proprietà legate alla colonna C8_AssCon (string)
        ''' </summary>
        Public Property C8_AssCon() As String
            Get
                ' C8 starts the second group, and its AssCon string column reads through
                ' GetFieldString like C7_AssCon.
                Dim objField As Object = Me(dt740_020.C8_AssConColumn)
                Dim strValue As String = Me.GetFieldString(objField, Me.dt740_020.C8_AssConColumn.ColumnName)
                ' A plain read stores nothing unless GetFieldString left objField unequal to the
                ' cell.
                If Not Object.Equals(Me(dt740_020.C8_AssConColumn), objField) Then Me(dt740_020.C8_AssConColumn) = objField
                Return strValue
            End Get
            Set(ByVal Value As String)
                ' Any string is accepted here; there is no code list like the one in the Int16
                ' setters.
                Dim objField As Object = Me(dt740_020.C8_AssConColumn)
                Me.SetField(objField, Value, Me.dt740_020.C8_AssConColumn.ColumnName)
                Me(dt740_020.C8_AssConColumn) = objField
            End Set
        End Property

        ''' <summary>
        ''' Proprietà legate alla colonna C8_Redd (long)
        ''' </summary>
        Public Property C8_Redd() As Int64
            Get
                ' C8_Redd matches C7_Redd: the parameterless getter passes False.
                Dim objField As Object = Me(dt740_020.C8_ReddColumn)
                Dim lngValue As Int64 = Me.GetFieldlong(objField, Me.dt740_020.C8_ReddColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_020.C8_ReddColumn), objField) Then Me(dt740_020.C8_ReddColumn) = objField
                Return lngValue
            End Get
            Set(ByVal Value As Int64)
                ' SetField gets the current cell and the new amount, and the resulting objField is
                ' always stored.
                Dim objField As Object = Me(dt740_020.C8_ReddColumn)
                Me.SetField(objField, Value, Me.dt740_020.C8_ReddColumn.ColumnName)
                Me(dt740_020.C8_ReddColumn) = objField
            End Set
        End Property

        ''' <summary>
        ''' Proprietà legate alla colonna C8_Redd (long)
        ''' </summary>
        Public ReadOnly Property C8_Redd(ByVal bolNegative As Boolean) As Int64
            Get
                ' This is the indexed read of C8_Redd, and the flag is forwarded unchanged.
                Dim objField As Object = Me(dt740_020.C8_ReddColumn)
                Dim lngValue As Int64 = Me.GetFieldlong(objField, Me.dt740_020.C8_ReddColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_020.C8_ReddColumn), objField) Then Me(dt740_020.C8_ReddColumn) = objField
                Return lngValue
            End Get
        End Property

        ''' <summary>
        ''' Proprietà legate alla colonna C8_AltriDati (short)
        ''' </summary>
        Public Property C8_AltriDati() As Int16
            Get
                ' C8_AltriDati reads like the other Int16 code columns, through GetFieldShort with
                ' no flag.
                Dim objField As Object = Me(dt740_020.C8_AltriDatiColumn)
                Dim shtValue As Int16 = Me.GetFieldShort(objField, Me.dt740_020.C8_AltriDatiColumn.ColumnName)
                If Not Object.Equals(Me(dt740_020.C8_AltriDatiColumn), objField) Then Me(dt740_020.C8_AltriDatiColumn) = objField
                Return shtValue
            End Get
            Set(ByVal Value As Int16)
                ' The allowed set is the same as for C7_AltriDati and C8B_AltriDati: 0, 1 and 5.
                ' DatiModCU_II allows only 0 and 1, so Value 5 is accepted here but would be
                ' refused by DatiModCU_II.
                If Not "0|1|5".Contains(Value.ToString) Then
                    ' On refusal only the message box is shown, and the cell keeps its previous
                    ' content.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna C8_AltriDati della tabella 740_020", Value.ToString))
                Else
                    ' This branch is reached only for 0, 1 or 5.
                    Dim objField As Object = Me(dt740_020.C8_AltriDatiColumn)
                    Me.SetField(objField, Value, Me.dt740_020.C8_AltriDatiColumn.ColumnName)
                    Me(dt740_020.C8_AltriDatiColumn) = objField
                End If
            End Set
        End Property

        ''' <summary>
        ''' Proprietà legate alla colonna C8_Riten (long)
        ''' </summary>
        Public Property C8_Riten() As Int64
            Get
                ' C8_Riten is an Int64 read with bolNegative fixed at False.
                Dim objField As Object = Me(dt740_020.C8_RitenColumn)
                Dim lngValue As Int64 = Me.GetFieldlong(objField, Me.dt740_020.C8_RitenColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_020.C8_RitenColumn), objField) Then Me(dt740_020.C8_RitenColumn) = objField
                Return lngValue
            End Get
            Set(ByVal Value As Int64)
                ' The value is stored without comparison, like in every setter in this class.
                Dim objField As Object = Me(dt740_020.C8_RitenColumn)
                Me.SetField(objField, Value, Me.dt740_020.C8_RitenColumn.ColumnName)
                Me(dt740_020.C8_RitenColumn) = objField
            End Set
        End Property

        ''' <summary>
        ''' Proprietà legate alla colonna C8_Riten (long)
        ''' </summary>
        Public ReadOnly Property C8_Riten(ByVal bolNegative As Boolean) As Int64
            Get
                ' In this indexed overload, the caller's flag reaches GetFieldlong unchanged.
                Dim objField As Object = Me(dt740_020.C8_RitenColumn)
                Dim lngValue As Int64 = Me.GetFieldlong(objField, Me.dt740_020.C8_RitenColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_020.C8_RitenColumn), objField) Then Me(dt740_020.C8_RitenColumn) = objField
                Return lngValue
            End Get
        End Property

        ''' <summary>
        ''' Proprietà legate alla colonna C8_AddReg (long)
        ''' </summary>
        Public Property C8_AddReg() As Int64
            Get
                ' This is the C8_AddReg getter, with the fixed False flag.
                Dim objField As Object = Me(dt740_020.C8_AddRegColumn)
                Dim lngValue As Int64 = Me.GetFieldlong(objField, Me.dt740_020.C8_AddRegColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_020.C8_AddRegColumn), objField) Then Me(dt740_020.C8_AddRegColumn) = objField
                Return lngValue
            End Get
            Set(ByVal Value As Int64)
                ' Any Int64 is passed on to SetField without a check.
                Dim objField As Object = Me(dt740_020.C8_AddRegColumn)
                Me.SetField(objField, Value, Me.dt740_020.C8_AddRegColumn.ColumnName)
                Me(dt740_020.C8_AddRegColumn) = objField
            End Set
        End Property

        ''' <summary>
        ''' Proprietà legate alla colonna C8_AddReg (long)
        ''' </summary>
        Public ReadOnly Property C8_AddReg(ByVal bolNegative As Boolean) As Int64
            Get
                ' This is the indexed read of C8_AddReg, on the same cell as the property above.
                Dim objField As Object = Me(dt740_020.C8_AddRegColumn)
                Dim lngValue As Int64 = Me.GetFieldlong(objField, Me.dt740_020.C8_AddRegColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_020.C8_AddRegColumn), objField) Then Me(dt740_020.C8_AddRegColumn) = objField
                Return lngValue
            End Get
        End Property

        ''' <summary>
        ''' Proprietà legate alla colonna C8_Acconto (long)
        ''' </summary>
        Public Property C8_Acconto() As Int64
            Get
                ' The C8_Acconto getter shares GetFieldlong with every Int64 column in this class.
                Dim objField As Object = Me(dt740_020.C8_AccontoColumn)
                Dim lngValue As Int64 = Me.GetFieldlong(objField, Me.dt740_020.C8_AccontoColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_020.C8_AccontoColumn), objField) Then Me(dt740_020.C8_AccontoColumn) = objField
                Return lngValue
            End Get
            Set(ByVal Value As Int64)
                ' objField holds the current cell when SetField runs. If SetField does not replace
                ' it, the store below writes the old object back.
                Dim objField As Object = Me(dt740_020.C8_AccontoColumn)
                Me.SetField(objField, Value, Me.dt740_020.C8_AccontoColumn.ColumnName)
                Me(dt740_020.C8_AccontoColumn) = objField
            End Set
        End Property

        ''' <summary>
        ''' Proprietà legate alla colonna C8_Acconto (long)
        ''' </summary>
        Public ReadOnly Property C8_Acconto(ByVal bolNegative As Boolean) As Int64
            Get
                ' This is the indexed overload of C8_Acconto.
                Dim objField As Object = Me(dt740_020.C8_AccontoColumn)
                Dim lngValue As Int64 = Me.GetFieldlong(objField, Me.dt740_020.C8_AccontoColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_020.C8_AccontoColumn), objField) Then Me(dt740_020.C8_AccontoColumn) = objField
                Return lngValue
            End Get
        End Property

        ''' <summary>
        ''' Proprietà legate alla colonna C8_SaldoAddCom (long)
        ''' </summary>
        Public Property C8_SaldoAddCom() As Int64
            Get
                ' The C8_SaldoAddCom getter passes False as bolNegative.
                Dim objField As Object = Me(dt740_020.C8_SaldoAddComColumn)
                Dim lngValue As Int64 = Me.GetFieldlong(objField, Me.dt740_020.C8_SaldoAddComColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_020.C8_SaldoAddComColumn), objField) Then Me(dt740_020.C8_SaldoAddComColumn) = objField
                Return lngValue
            End Get
            Set(ByVal Value As Int64)
                ' This setter stores unconditionally, like the other setters.
                Dim objField As Object = Me(dt740_020.C8_SaldoAddComColumn)
                Me.SetField(objField, Value, Me.dt740_020.C8_SaldoAddComColumn.ColumnName)
                Me(dt740_020.C8_SaldoAddComColumn) = objField
            End Set
        End Property

        ''' <summary>
        ''' Proprietà legate alla colonna C8_SaldoAddCom (long)
        ''' </summary>
        Public ReadOnly Property C8_SaldoAddCom(ByVal bolNegative As Boolean) As Int64
            Get
                ' This is the indexed read of C8_SaldoAddCom, with the caller's flag.
                Dim objField As Object = Me(dt740_020.C8_SaldoAddComColumn)
                Dim lngValue As Int64 = Me.GetFieldlong(objField, Me.dt740_020.C8_SaldoAddComColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_020.C8_SaldoAddComColumn), objField) Then Me(dt740_020.C8_SaldoAddComColumn) = objField
                Return lngValue
            End Get
        End Property

        ''' <summary>
        ''' Proprietà legate alla colonna C8_AccontoCor (long)
        ''' </summary>
        Public Property C8_AccontoCor() As Int64
            Get
                ' C8_AccontoCor is the last column shared by the C7 and C8 groups and has no C8B
                ' counterpart.
                Dim objField As Object = Me(dt740_020.C8_AccontoCorColumn)
                Dim lngValue As Int64 = Me.GetFieldlong(objField, Me.dt740_020.C8_AccontoCorColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_020.C8_AccontoCorColumn), objField) Then Me(dt740_020.C8_AccontoCorColumn) = objField
                Return lngValue
            End Get
            Set(ByVal Value As Int64)
                ' SetField runs and then objField is stored, with no validation of the amount.
                Dim objField As Object = Me(dt740_020.C8_AccontoCorColumn)
                Me.SetField(objField, Value, Me.dt740_020.C8_AccontoCorColumn.ColumnName)
                Me(dt740_020.C8_AccontoCorColumn) = objField
            End Set
        End Property

        ''' <summary>
        ''' Proprietà legate alla colonna C8_AccontoCor (long)
        ''' </summary>
        Public ReadOnly Property C8_AccontoCor(ByVal bolNegative As Boolean) As Int64
            Get
                ' This is the indexed overload of C8_AccontoCor; with False it equals the getter
                ' above.
                Dim objField As Object = Me(dt740_020.C8_AccontoCorColumn)
                Dim lngValue As Int64 = Me.GetFieldlong(objField, Me.dt740_020.C8_AccontoCorColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_020.C8_AccontoCorColumn), objField) Then Me(dt740_020.C8_AccontoCorColumn) = objField
                Return lngValue
            End Get
        End Property

        ''' <summary>
        ''' Proprietà legate alla colonna C8B_AssCon (string)
        ''' </summary>
        Public Property C8B_AssCon() As String
            Get
                ' C8B begins the third group, again opening with a string column read through
                ' GetFieldString.
                Dim objField As Object = Me(dt740_020.C8B_AssConColumn)
                Dim strValue As String = Me.GetFieldString(objField, Me.dt740_020.C8B_AssConColumn.ColumnName)
                If Not Object.Equals(Me(dt740_020.C8B_AssConColumn), objField) Then Me(dt740_020.C8B_AssConColumn) = objField
                Return strValue
            End Get
            Set(ByVal Value As String)
                ' Any string is accepted, as in C7_AssCon and C8_AssCon.
                Dim objField As Object = Me(dt740_020.C8B_AssConColumn)
                Me.SetField(objField, Value, Me.dt740_020.C8B_AssConColumn.ColumnName)
                Me(dt740_020.C8B_AssConColumn) = objField
            End Set
        End Property

        ''' <summary>
        ''' Proprietà legate alla colonna C8B_Redd (long)
        ''' </summary>
        Public Property C8B_Redd() As Int64
            Get
                ' The C8B_Redd getter passes False as bolNegative.
                Dim objField As Object = Me(dt740_020.C8B_ReddColumn)
                Dim lngValue As Int64 = Me.GetFieldlong(objField, Me.dt740_020.C8B_ReddColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_020.C8B_ReddColumn), objField) Then Me(dt740_020.C8B_ReddColumn) = objField
                Return lngValue
            End Get
            Set(ByVal Value As Int64)
                ' The value is always stored after SetField.
                Dim objField As Object = Me(dt740_020.C8B_ReddColumn)
                Me.SetField(objField, Value, Me.dt740_020.C8B_ReddColumn.ColumnName)
                Me(dt740_020.C8B_ReddColumn) = objField
            End Set
        End Property

        ''' <summary>
        ''' Proprietà legate alla colonna C8B_Redd (long)
        ''' </summary>
        Public ReadOnly Property C8B_Redd(ByVal bolNegative As Boolean) As Int64
            Get
                ' This is the indexed read of C8B_Redd.
                Dim objField As Object = Me(dt740_020.C8B_ReddColumn)
                Dim lngValue As Int64 = Me.GetFieldlong(objField, Me.dt740_020.C8B_ReddColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_020.C8B_ReddColumn), objField) Then Me(dt740_020.C8B_ReddColumn) = objField
                Return lngValue
            End Get
        End Property

        ''' <summary>
        ''' Proprietà legate alla colonna C8B_AltriDati (short)
        ''' </summary>
        Public Property C8B_AltriDati() As Int16
            Get
                ' This is the Int16 code column of the C8B group, read through GetFieldShort.
                Dim objField As Object = Me(dt740_020.C8B_AltriDatiColumn)
                Dim shtValue As Int16 = Me.GetFieldShort(objField, Me.dt740_020.C8B_AltriDatiColumn.ColumnName)
                If Not Object.Equals(Me(dt740_020.C8B_AltriDatiColumn), objField) Then Me(dt740_020.C8B_AltriDatiColumn) = objField
                Return shtValue
            End Get
            Set(ByVal Value As Int16)
                ' The allowed codes are the same 0, 1 and 5 as in the C7 and C8 AltriDati setters.
                ' For example, Value 0 gives "0", which is found, so it is stored.
                If Not "0|1|5".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna C8B_AltriDati della tabella 740_020", Value.ToString))
                Else
                    ' This branch is reached only for an allowed code.
                    Dim objField As Object = Me(dt740_020.C8B_AltriDatiColumn)
                    Me.SetField(objField, Value, Me.dt740_020.C8B_AltriDatiColumn.ColumnName)
                    Me(dt740_020.C8B_AltriDatiColumn) = objField
                End If
            End Set
        End Property

        ''' <summary>
        ''' Proprietà legate alla colonna C8B_Riten (long)
        ''' </summary>
        Public Property C8B_Riten() As Int64
            Get
                ' The C8B_Riten getter passes False.
                Dim objField As Object = Me(dt740_020.C8B_RitenColumn)
                Dim lngValue As Int64 = Me.GetFieldlong(objField, Me.dt740_020.C8B_RitenColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_020.C8B_RitenColumn), objField) Then Me(dt740_020.C8B_RitenColumn) = objField
                Return lngValue
            End Get
            Set(ByVal Value As Int64)
                ' There is no check here; any Int64 goes to SetField.
                Dim objField As Object = Me(dt740_020.C8B_RitenColumn)
                Me.SetField(objField, Value, Me.dt740_020.C8B_RitenColumn.ColumnName)
                Me(dt740_020.C8B_RitenColumn) = objField
            End Set
        End Property

        ''' <summary>
        ''' Proprietà legate alla colonna C8B_Riten (long)
        ''' </summary>
        Public ReadOnly Property C8B_Riten(ByVal bolNegative As Boolean) As Int64
            Get
                ' This is the indexed overload of C8B_Riten, with the flag passed through.
                Dim objField As Object = Me(dt740_020.C8B_RitenColumn)
                Dim lngValue As Int64 = Me.GetFieldlong(objField, Me.dt740_020.C8B_RitenColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_020.C8B_RitenColumn), objField) Then Me(dt740_020.C8B_RitenColumn) = objField
                Return lngValue
            End Get
        End Property

        ''' <summary>
        ''' Proprietà legate alla colonna C8B_AddReg (long)
        ''' </summary>
        Public Property C8B_AddReg() As Int64
            Get
                ' The C8B_AddReg getter follows the same read and conditional write-back as every
                ' Int64 column.
                Dim objField As Object = Me(dt740_020.C8B_AddRegColumn)
                Dim lngValue As Int64 = Me.GetFieldlong(objField, Me.dt740_020.C8B_AddRegColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_020.C8B_AddRegColumn), objField) Then Me(dt740_020.C8B_AddRegColumn) = objField
                Return lngValue
            End Get
            Set(ByVal Value As Int64)
                ' The value is stored without comparison.
                Dim objField As Object = Me(dt740_020.C8B_AddRegColumn)
                Me.SetField(objField, Value, Me.dt740_020.C8B_AddRegColumn.ColumnName)
                Me(dt740_020.C8B_AddRegColumn) = objField
            End Set
        End Property

        ''' <summary>
        ''' Proprietà legate alla colonna C8B_AddReg (long)
        ''' </summary>
        Public ReadOnly Property C8B_AddReg(ByVal bolNegative As Boolean) As Int64
            Get
                ' This is the indexed read of C8B_AddReg.
                Dim objField As Object = Me(dt740_020.C8B_AddRegColumn)
                Dim lngValue As Int64 = Me.GetFieldlong(objField, Me.dt740_020.C8B_AddRegColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_020.C8B_AddRegColumn), objField) Then Me(dt740_020.C8B_AddRegColumn) = objField
                Return lngValue
            End Get
        End Property

        ''' <summary>
        ''' Proprietà legate alla colonna C8B_Acconto (long)
        ''' </summary>
        Public Property C8B_Acconto() As Int64
            Get
                ' The C8B_Acconto getter passes False.
                Dim objField As Object = Me(dt740_020.C8B_AccontoColumn)
                Dim lngValue As Int64 = Me.GetFieldlong(objField, Me.dt740_020.C8B_AccontoColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_020.C8B_AccontoColumn), objField) Then Me(dt740_020.C8B_AccontoColumn) = objField
                Return lngValue
            End Get
            Set(ByVal Value As Int64)
                ' SetField runs and then the store is unconditional.
                Dim objField As Object = Me(dt740_020.C8B_AccontoColumn)
                Me.SetField(objField, Value, Me.dt740_020.C8B_AccontoColumn.ColumnName)
                Me(dt740_020.C8B_AccontoColumn) = objField
            End Set
        End Property

        ''' <summary>
        ''' Proprietà legate alla colonna C8B_Acconto (long)
        ''' </summary>
        Public ReadOnly Property C8B_Acconto(ByVal bolNegative As Boolean) As Int64
            Get
                ' This is the indexed overload of C8B_Acconto.
                Dim objField As Object = Me(dt740_020.C8B_AccontoColumn)
                Dim lngValue As Int64 = Me.GetFieldlong(objField, Me.dt740_020.C8B_AccontoColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_020.C8B_AccontoColumn), objField) Then Me(dt740_020.C8B_AccontoColumn) = objField
                Return lngValue
            End Get
        End Property

        ''' <summary>
        ''' Proprietà legate alla colonna C8B_SaldoAddCom (long)
        ''' </summary>
        Public Property C8B_SaldoAddCom() As Int64
            Get
                ' C8B_SaldoAddCom is the last column in this class, since C8B has no AccontoCor.
                Dim objField As Object = Me(dt740_020.C8B_SaldoAddComColumn)
                Dim lngValue As Int64 = Me.GetFieldlong(objField, Me.dt740_020.C8B_SaldoAddComColumn.ColumnName, False)
                If Not Object.Equals(Me(dt740_020.C8B_SaldoAddComColumn), objField) Then Me(dt740_020.C8B_SaldoAddComColumn) = objField
                Return lngValue
            End Get
            Set(ByVal Value As Int64)
                ' This setter has the same shape as the others: read the cell, call SetField,
                ' store objField.
                Dim objField As Object = Me(dt740_020.C8B_SaldoAddComColumn)
                Me.SetField(objField, Value, Me.dt740_020.C8B_SaldoAddComColumn.ColumnName)
                Me(dt740_020.C8B_SaldoAddComColumn) = objField
            End Set
        End Property

        ''' <summary>
        ''' Proprietà legate alla colonna C8B_SaldoAddCom (long)
        ''' </summary>
        Public ReadOnly Property C8B_SaldoAddCom(ByVal bolNegative As Boolean) As Int64
            Get
                ' This is the indexed read of C8B_SaldoAddCom; with False it equals the
                ' parameterless getter.
                Dim objField As Object = Me(dt740_020.C8B_SaldoAddComColumn)
                Dim lngValue As Int64 = Me.GetFieldlong(objField, Me.dt740_020.C8B_SaldoAddComColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_020.C8B_SaldoAddComColumn), objField) Then Me(dt740_020.C8B_SaldoAddComColumn) = objField
                Return lngValue
            End Get
        End Property

    End Class

End Class
