Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_620
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_620Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Coded choice. The setter filters values, and the getter returns whatever the column
        ''' holds.
        ''' </summary>
        Public Property R30_TfrAssente() As Short
            Get
                ' The row indexer fetches the raw cell value, which GetFieldShort receives with
                ' the column name. The getter applies none of the setter's filter, so a value that
                ' reached the column without passing through this setter is returned as it is.
                Return GetFieldShort(Me(Me.dt740_620.R30_TfrAssenteColumn), Me.dt740_620.R30_TfrAssenteColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Only 0, 1 and 2 are accepted. The match is on the text form of the value, so a
                ' negative Short such as -1 becomes "-1" and never matches.
                Select Case value.ToString
                    ' The empty Case bodies are deliberate. An accepted value leaves the Select
                    ' and reaches SetField below.
                    Case "0"
                    ' "1" matches only the exact text of the Short 1. Short.ToString writes
                    ' positive values with no leading zeros or plus sign, so each accepted value
                    ' has exactly one text form to match.
                    Case "1"
                    ' The Select accepts only the literals listed. A code with no Case of its own,
                    ' such as 3, drops to Case Else and is refused.
                    Case "2"
                    ' Case Else catches every other Short, that is -32768 through -1 and 3 through
                    ' 32767.
                    Case Else
                        ' A rejected value shows a modal message naming the value and the column.
                        ' No exception is raised, so the caller cannot tell the assignment was
                        ' refused.
                        MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R30_TfrAssente della tabella 740_620", value.ToString))
                        ' Returning here skips SetField, so the column keeps whatever it held
                        ' before. For example, assigning 3 leaves an earlier 1 in place.
                        Return
                End Select
                ' Reached only for 0, 1 or 2.
                SetField(Me(Me.dt740_620.R30_TfrAssenteColumn), value, Me.dt740_620.R30_TfrAssenteColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Free text is written as given, with no check on length or content.
        ''' </summary>
        Public Property R30_AzzGG() As String
            Get
                ' Returns whatever GetFieldString makes of the cell. The property adds no trimming
                ' or default of its own.
                Return GetFieldString(Me(Me.dt740_620.R30_AzzGGColumn), Me.dt740_620.R30_AzzGGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' A Nothing value is handed to SetField unchanged, so what the cell then holds
                ' depends on SetField.
                SetField(Me(Me.dt740_620.R30_AzzGGColumn), value, Me.dt740_620.R30_AzzGGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Any Short is written. There is no range check on the number of days.
        ''' </summary>
        Public Property R30_GGTot() As Short
            Get
                ' Same read path as R30_TfrAssente, but no filter guards the setter, so any stored
                ' Short comes back.
                Return GetFieldShort(Me(Me.dt740_620.R30_GGTotColumn), Me.dt740_620.R30_GGTotColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' A negative count such as -5 is written just as 5 would be.
                SetField(Me(Me.dt740_620.R30_GGTotColumn), value, Me.dt740_620.R30_GGTotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The read/write amount form. Writes go straight to SetField, so the sign flag matters
        ''' only when reading.
        ''' </summary>
        Public Property R30_Redd() As Long
            Get
                ' The parameterless getter always passes False as the sign flag. It gives the same
                ' result as R30_Redd(False).
                Return GetFieldlong(Me(Me.dt740_620.R30_ReddColumn), Me.dt740_620.R30_ReddColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The caller's value is stored as given, negatives included. The overload's sign
                ' flag plays no part in writing.
                SetField(Me(Me.dt740_620.R30_ReddColumn), value, Me.dt740_620.R30_ReddColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This read-only overload passes the caller's flag through to GetFieldlong. Each Long
        ''' amount below has the same pair: a read/write property fixed at False and a read-only
        ''' form taking the flag.
        ''' </summary>
        Public ReadOnly Property R30_Redd(ByVal bolNegative As Boolean) As Long
            Get
                ' Both forms read the same cell through the same column, so R30_Redd and
                ' R30_Redd(False) always agree. Only a call with True can give a different result.
                Return GetFieldlong(Me(Me.dt740_620.R30_ReddColumn), Me.dt740_620.R30_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' A coded choice like R30_TfrAssente, but its accepted codes are not a continuous range.
        ''' </summary>
        Public Property R30_ReddEsteri() As Short
            Get
                ' The getter does not filter, so a 4 that reached the column by another path is
                ' still returned.
                Return GetFieldShort(Me(Me.dt740_620.R30_ReddEsteriColumn), Me.dt740_620.R30_ReddEsteriColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The accepted codes are 0, 1, 2, 3, 5 and 6. Code 4 falls into Case Else and is
                ' refused like any other value: assigning 4 shows "Il valore 4 non e' un valore
                ' ammesso..." and the column keeps its previous code.
                Select Case value.ToString
                    ' As in R30_TfrAssente, these empty Case bodies let an accepted code leave the
                    ' Select and reach SetField.
                    Case "0"
                    Case "1"
                    Case "2"
                    Case "3"
                    ' Code 5 follows code 3 with no Case for 4 between them. The Select tests each
                    ' literal and never a range.
                    Case "5"
                    Case "6"
                    Case Else
                        ' MsgBox is modal, so the setter does not return until the user closes the
                        ' message. Assigning 7, for example, shows "Il valore 7 ..." and then
                        ' returns without writing.
                        MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R30_ReddEsteri della tabella 740_620", value.ToString))
                        ' Skips SetField, so a refused code never reaches the row.
                        Return
                End Select
                ' Reached only for one of the six accepted codes.
                SetField(Me(Me.dt740_620.R30_ReddEsteriColumn), value, Me.dt740_620.R30_ReddEsteriColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same pair as R30_Redd. This read/write form fixes the flag at False, and the overload
        ''' below lets the caller choose it.
        ''' </summary>
        Public Property R30_Riten() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_620.R30_RitenColumn), Me.dt740_620.R30_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The write path is the same for every Long amount. SetField receives the value
                ' and the column name, and no sign handling takes place here.
                SetField(Me(Me.dt740_620.R30_RitenColumn), value, Me.dt740_620.R30_RitenColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload has no setter, so code such as R30_Riten(True) = 5 does not compile.
        ''' Writes must go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property R30_Riten(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_620.R30_RitenColumn), Me.dt740_620.R30_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' R30_RITA has its own column. Nothing in this class links it to R30_Redd or R30_Riten.
        ''' </summary>
        Public Property R30_RITA() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_620.R30_RITAColumn), Me.dt740_620.R30_RITAColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_620.R30_RITAColumn), value, Me.dt740_620.R30_RITAColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R30_RITA(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative passes through untouched. The property applies no sign change of its
                ' own to the Long it returns.
                Return GetFieldlong(Me(Me.dt740_620.R30_RITAColumn), Me.dt740_620.R30_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' A read/write amount with a False default. The flagged overload follows it.
        ''' </summary>
        Public Property R30_AddReg() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_620.R30_AddRegColumn), Me.dt740_620.R30_AddRegColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_620.R30_AddRegColumn), value, Me.dt740_620.R30_AddRegColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R30_AddReg(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_620.R30_AddRegColumn), Me.dt740_620.R30_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' R30_Acc and R30_AccCor are separate columns. Setting one leaves the other as it was.
        ''' </summary>
        Public Property R30_Acc() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_620.R30_AccColumn), Me.dt740_620.R30_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_620.R30_AccColumn), value, Me.dt740_620.R30_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R30_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_620.R30_AccColumn), Me.dt740_620.R30_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same amount pattern, bound to the R30_SaldoAddCom column.
        ''' </summary>
        Public Property R30_SaldoAddCom() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_620.R30_SaldoAddComColumn), Me.dt740_620.R30_SaldoAddComColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_620.R30_SaldoAddComColumn), value, Me.dt740_620.R30_SaldoAddComColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R30_SaldoAddCom(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_620.R30_SaldoAddComColumn), Me.dt740_620.R30_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' A separate column from R30_Acc. The two are neither summed nor compared here.
        ''' </summary>
        Public Property R30_AccCor() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_620.R30_AccCorColumn), Me.dt740_620.R30_AccCorColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_620.R30_AccCorColumn), value, Me.dt740_620.R30_AccCorColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R30_AccCor(ByVal bolNegative As Boolean) As Long
            Get
                ' Reads the R30_AccCor cell with the caller's flag. The result of
                ' R30_AccCor(False) is the same as that of the read/write getter.
                Return GetFieldlong(Me(Me.dt740_620.R30_AccCorColumn), Me.dt740_620.R30_AccCorColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Unlike R30_TfrAssente and R30_ReddEsteri, this code has no list of accepted values. Any
        ''' Short is written.
        ''' </summary>
        Public Property R30_CodTra390() As Short
            Get
                ' Read through GetFieldShort, like the other coded fields.
                Return GetFieldShort(Me(Me.dt740_620.R30_CodTra390Column), Me.dt740_620.R30_CodTra390Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Any Short, including 0 or a negative value, is stored directly. The filtered
                ' setters of R30_TfrAssente and R30_ReddEsteri instead drop a refused value and
                ' keep the old one.
                SetField(Me(Me.dt740_620.R30_CodTra390Column), value, Me.dt740_620.R30_CodTra390Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The standard amount pair. The read/write form fixes the flag at False.
        ''' </summary>
        Public Property R30_Tra391() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_620.R30_Tra391Column), Me.dt740_620.R30_Tra391Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_620.R30_Tra391Column), value, Me.dt740_620.R30_Tra391Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R30_Tra391(ByVal bolNegative As Boolean) As Long
            Get
                ' Reads the same cell as R30_Tra391, so only the flag separates the two results.
                Return GetFieldlong(Me(Me.dt740_620.R30_Tra391Column), Me.dt740_620.R30_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' An independent amount column with the usual two accessors.
        ''' </summary>
        Public Property R30_QuoReddEse() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_620.R30_QuoReddEseColumn), Me.dt740_620.R30_QuoReddEseColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_620.R30_QuoReddEseColumn), value, Me.dt740_620.R30_QuoReddEseColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R30_QuoReddEse(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_620.R30_QuoReddEseColumn), Me.dt740_620.R30_QuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same pattern again, so a read without a flag equals R30_Ese463(False).
        ''' </summary>
        Public Property R30_Ese463() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_620.R30_Ese463Column), Me.dt740_620.R30_Ese463Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_620.R30_Ese463Column), value, Me.dt740_620.R30_Ese463Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R30_Ese463(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_620.R30_Ese463Column), Me.dt740_620.R30_Ese463Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each of these numbered amounts reads and writes only its own column. None is derived
        ''' from another.
        ''' </summary>
        Public Property R30_RedLav721() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_620.R30_RedLav721Column), Me.dt740_620.R30_RedLav721Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_620.R30_RedLav721Column), value, Me.dt740_620.R30_RedLav721Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R30_RedLav721(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_620.R30_RedLav721Column), Me.dt740_620.R30_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same read/write plus flagged-read pair.
        ''' </summary>
        Public Property R30_Bonus723() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_620.R30_Bonus723Column), Me.dt740_620.R30_Bonus723Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_620.R30_Bonus723Column), value, Me.dt740_620.R30_Bonus723Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R30_Bonus723(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_620.R30_Bonus723Column), Me.dt740_620.R30_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Any Short is written. There is no range check on the number of days.
        ''' </summary>
        Public Property R30_GGBonus726() As Short
            Get
                ' Read through GetFieldShort with no sign flag, unlike the Long amounts.
                Return GetFieldShort(Me(Me.dt740_620.R30_GGBonus726Column), Me.dt740_620.R30_GGBonus726Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Stored with no range check, so a negative day count is written as given.
                SetField(Me(Me.dt740_620.R30_GGBonus726Column), value, Me.dt740_620.R30_GGBonus726Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Free text is written as given, with no check.
        ''' </summary>
        Public Property R30_DaCU() As String
            Get
                ' Read through GetFieldString with no sign flag and no overload.
                Return GetFieldString(Me(Me.dt740_620.R30_DaCUColumn), Me.dt740_620.R30_DaCUColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' A String setter with no check. Any text, or Nothing, goes to SetField.
                SetField(Me(Me.dt740_620.R30_DaCUColumn), value, Me.dt740_620.R30_DaCUColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The C16 amounts follow the same pattern as the R30 amounts: the read/write form fixes
        ''' the sign flag at False, and the read-only overload takes it from the caller.
        ''' </summary>
        Public Property C16ReddSettTur() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_620.C16ReddSettTurColumn), Me.dt740_620.C16ReddSettTurColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writes only the C16ReddSettTur cell. The matching total C16TotReddSettTur is a
                ' separate property and is not updated here.
                SetField(Me(Me.dt740_620.C16ReddSettTurColumn), value, Me.dt740_620.C16ReddSettTurColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C16ReddSettTur(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_620.C16ReddSettTurColumn), Me.dt740_620.C16ReddSettTurColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' C16TassOrd is a Long amount, while C16_BarTassord below is a String stored in its own
        ''' column. Writing one never changes the other.
        ''' </summary>
        Public Property C16TassOrd() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_620.C16TassOrdColumn), Me.dt740_620.C16TassOrdColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_620.C16TassOrdColumn), value, Me.dt740_620.C16TassOrdColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C16TassOrd(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_620.C16TassOrdColumn), Me.dt740_620.C16TassOrdColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The standard pair. The read/write getter fixes the flag at False.
        ''' </summary>
        Public Property C16ImpSost() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_620.C16ImpSostColumn), Me.dt740_620.C16ImpSostColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_620.C16ImpSostColumn), value, Me.dt740_620.C16ImpSostColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C16ImpSost(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_620.C16ImpSostColumn), Me.dt740_620.C16ImpSostColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Stored apart from C16ImpSost. No accessor here derives one from the other.
        ''' </summary>
        Public Property C16RitImpSost() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_620.C16RitImpSostColumn), Me.dt740_620.C16RitImpSostColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_620.C16RitImpSostColumn), value, Me.dt740_620.C16RitImpSostColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C16RitImpSost(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_620.C16RitImpSostColumn), Me.dt740_620.C16RitImpSostColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' C16ImpSostDeb is its own column, separate from any similarly named one.
        ''' </summary>
        Public Property C16ImpSostDeb() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_620.C16ImpSostDebColumn), Me.dt740_620.C16ImpSostDebColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_620.C16ImpSostDebColumn), value, Me.dt740_620.C16ImpSostDebColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C16ImpSostDeb(ByVal bolNegative As Boolean) As Long
            Get
                ' Passes the caller's flag through. The parameterless getter of this field always
                ' uses False.
                Return GetFieldlong(Me(Me.dt740_620.C16ImpSostDebColumn), Me.dt740_620.C16ImpSostDebColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Free text is written as given, with no check on content.
        ''' </summary>
        Public Property C16_BarTassord() As String
            Get
                ' No accessor here connects this column to the C16TassOrd amount. Reading it
                ' returns only this cell's text.
                Return GetFieldString(Me(Me.dt740_620.C16_BarTassordColumn), Me.dt740_620.C16_BarTassordColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The last setter of this group. Like the other String setters, it hands the value
                ' to SetField with the column name and performs no check.
                SetField(Me(Me.dt740_620.C16_BarTassordColumn), value, Me.dt740_620.C16_BarTassordColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
