Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_020
    Inherits DataSetBase

    Partial Public Class _740_020Row
        Inherits DataRowBase

#Region "R17_Riten"
    ''' <summary>
    ''' Reads the column and passes bolNegative through to GetFieldlong unchanged, like the other
    ''' get_ functions here.
    ''' </summary>
    Public Overloads ReadOnly Property R17_Riten(ByVal bolNegative As Boolean) As Long
        Get
            ' The raw cell is fetched through the row's Item indexer using the column object held
            ' by dt740_020, and the column name travels with it. Any conversion to Long, and any
            ' effect of bolNegative, happen inside GetFieldlong rather than here.
            Return GetFieldlong(Me.Item(dt740_020.R17_RitenColumn), dt740_020.R17_RitenColumn.ColumnName, bolNegative)
        End Get
    End Property
#End Region
#Region "R17_RITA"

    ''' <summary>
    ''' The read/write property and the read-only overload below share one name, and Visual Basic
    ''' picks between them by argument count. row.R17_RITA binds here, while row.R17_RITA(True)
    ''' binds to the overload. Writes are possible only through this parameterless form.
    ''' </summary>
    Public Overloads Property R17_RITA As Long
        Get
                ' Nothing converts to False for a Boolean parameter, so this getter returns the
                ' same value as get_R17_RITA(False). The same holds for every Long property getter
                ' in this class.
                Return GetFieldlong(Me.Item(dt740_020.R17_RITAColumn), dt740_020.R17_RITAColumn.ColumnName, Nothing)
        End Get
        Set(value As Long)
                ' SetField is given the cell's current content, read through Item, together with
                ' the new Long and the column name. What it does with the old content is decided
                ' inside SetField, not in this setter.
                SetField(Me.Item(dt740_020.R17_RITAColumn), value, dt740_020.R17_RITAColumn.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' Lets the caller choose the bolNegative flag that reaches GetFieldlong, while the property
    ''' always passes False.
    ''' </summary>
    Public Overloads ReadOnly Property R17_RITA(ByVal bolNegative As Boolean) As Long
        Get
            ' This overload reads the same R17_RITAColumn cell as the property above, so a value
            ' written through R17_RITA is the one read back here. Only the flag handed to
            ' GetFieldlong differs.
            Return GetFieldlong(Me.Item(dt740_020.R17_RITAColumn), dt740_020.R17_RITAColumn.ColumnName, bolNegative)
        End Get
    End Property
#End Region
#Region "R17_AddReg"

    ''' <summary>
    ''' R17_AddReg follows the R17_RITA pattern: a read/write Long property plus a read-only
    ''' overload taking bolNegative, both bound to R17_AddRegColumn.
    ''' </summary>
    Public Overloads Property R17_AddReg As Long
        Get
                ' The getter keeps no field of its own. Each call goes back to the row's cell
                ' through Item, so it returns whatever the cell holds at that moment.
                Return GetFieldlong(Me.Item(dt740_020.R17_AddRegColumn), dt740_020.R17_AddRegColumn.ColumnName, Nothing)
        End Get
        Set(value As Long)
                ' Any Long is forwarded, including zero and negative numbers. This setter applies
                ' no range check before calling SetField.
                SetField(Me.Item(dt740_020.R17_AddRegColumn), value, dt740_020.R17_AddRegColumn.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' The column object appears in the getter, the setter and this overload, both as the cell key
    ''' and for its ColumnName. All of these references must point at the same column, or reads and
    ''' writes would diverge.
    ''' </summary>
    Public Overloads ReadOnly Property R17_AddReg(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me.Item(dt740_020.R17_AddRegColumn), dt740_020.R17_AddRegColumn.ColumnName, bolNegative)
        End Get
    End Property
#End Region
#Region "R17_Acc"

    ''' <summary>
    ''' R17_Acc is bound to R17_AccColumn. R17_AccCor further down is a separate column, so the two
    ''' must not be swapped when editing either region.
    ''' </summary>
    Public Overloads Property R17_Acc As Long
        Get
                ' Nothing here converts to False, which matches the R18 and R19 getters that pass
                ' False literally, so both styles hand GetFieldlong the same flag.
                Return GetFieldlong(Me.Item(dt740_020.R17_AccColumn), dt740_020.R17_AccColumn.ColumnName, Nothing)
        End Get
        Set(value As Long)
                SetField(Me.Item(dt740_020.R17_AccColumn), value, dt740_020.R17_AccColumn.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' A read-only overload is used because the flag only changes how the stored Long is read; it
    ''' has no setter counterpart.
    ''' </summary>
    Public Overloads ReadOnly Property R17_Acc(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me.Item(dt740_020.R17_AccColumn), dt740_020.R17_AccColumn.ColumnName, bolNegative)
        End Get
    End Property
#End Region
#Region "R17_SaldoAddCom"

    ''' <summary>
    ''' R17_SaldoAddCom repeats the getter, setter and overload trio for R17_SaldoAddComColumn with
    ''' no extra logic.
    ''' </summary>
    Public Overloads Property R17_SaldoAddCom As Long
        Get
                Return GetFieldlong(Me.Item(dt740_020.R17_SaldoAddComColumn), dt740_020.R17_SaldoAddComColumn.ColumnName, Nothing)
        End Get
        Set(value As Long)
                SetField(Me.Item(dt740_020.R17_SaldoAddComColumn), value, dt740_020.R17_SaldoAddComColumn.ColumnName)
        End Set
    End Property

    Public Overloads ReadOnly Property R17_SaldoAddCom(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me.Item(dt740_020.R17_SaldoAddComColumn), dt740_020.R17_SaldoAddComColumn.ColumnName, bolNegative)
        End Get
    End Property
#End Region
#Region "R17_AccCor"

    ''' <summary>
    ''' R17_AccCor reads and writes R17_AccCorColumn, which is distinct from the R17_Acc column
    ''' above.
    ''' </summary>
    Public Overloads Property R17_AccCor As Long
        Get
                Return GetFieldlong(Me.Item(dt740_020.R17_AccCorColumn), dt740_020.R17_AccCorColumn.ColumnName, Nothing)
        End Get
        Set(value As Long)
                SetField(Me.Item(dt740_020.R17_AccCorColumn), value, dt740_020.R17_AccCorColumn.ColumnName)
        End Set
    End Property

    Public Overloads ReadOnly Property R17_AccCor(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me.Item(dt740_020.R17_AccCorColumn), dt740_020.R17_AccCorColumn.ColumnName, bolNegative)
        End Get
    End Property
#End Region
#Region "R17_CodTra390"

    ''' <summary>
    ''' This coded column is a Short with no bolNegative overload, so it is declared without
    ''' Overloads. It reads through GetFieldShort, which takes only the cell and the column name.
    ''' </summary>
    Public Property R17_CodTra390 As Short
        Get
            ' This getter does no list check of its own, so only values set through this property
            ' are guaranteed to pass the 0|1|2 rule.
            Return GetFieldShort(Me.Item(dt740_020.R17_CodTra390Column), dt740_020.R17_CodTra390Column.ColumnName)
        End Get
        Set(value As Short)
                ' Contains is a substring test on the pipe-separated list. Only a single listed
                ' digit matches, because a pipe sits between listed digits. For example 2 passes,
                ' while 3, 12 ("12" never appears) and -1 are rejected.
                If Not "0|1|2".Contains(value.ToString) Then
                    ' A rejected value only shows a message box. SetField is skipped, so the
                    ' column keeps its previous value, and this setter gives the caller no
                    ' exception or return flag. The box is modal, so this path needs an
                    ' interactive session.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R17_CodTra390 della tabella 740_020", value.ToString))
                Else
                ' This line is reached only when the text of value is one of the digits 0, 1 or 2.
                ' For example, setting 1 stores 1, while setting 10 falls into the message branch
                ' because "10" does not occur in "0|1|2".
                SetField(Me.Item(dt740_020.R17_CodTra390Column), value, dt740_020.R17_CodTra390Column.ColumnName)
            End If

        End Set
    End Property

#End Region
#Region "R17_Tra391"

    ''' <summary>
    ''' R17_Tra391 is a Long column, unlike the Short code column R17_CodTra390 just above. It
    ''' therefore gets the Long trio with a bolNegative overload in place of a list check.
    ''' </summary>
    Public Overloads Property R17_Tra391 As Long
        Get
                Return GetFieldlong(Me.Item(dt740_020.R17_Tra391Column), dt740_020.R17_Tra391Column.ColumnName, Nothing)
        End Get
        Set(value As Long)
                SetField(Me.Item(dt740_020.R17_Tra391Column), value, dt740_020.R17_Tra391Column.ColumnName)
        End Set
    End Property

    Public Overloads ReadOnly Property R17_Tra391(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me.Item(dt740_020.R17_Tra391Column), dt740_020.R17_Tra391Column.ColumnName, bolNegative)
        End Get
    End Property
#End Region
#Region "R17_QuoReddEse"

    ''' <summary>
    ''' R17_QuoReddEse uses the same Long pattern: the getter passes Nothing, and the overload
    ''' forwards the caller's flag.
    ''' </summary>
    Public Overloads Property R17_QuoReddEse As Long
        Get
                Return GetFieldlong(Me.Item(dt740_020.R17_QuoReddEseColumn), dt740_020.R17_QuoReddEseColumn.ColumnName, Nothing)
        End Get
        Set(value As Long)
                SetField(Me.Item(dt740_020.R17_QuoReddEseColumn), value, dt740_020.R17_QuoReddEseColumn.ColumnName)
        End Set
    End Property

    Public Overloads ReadOnly Property R17_QuoReddEse(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me.Item(dt740_020.R17_QuoReddEseColumn), dt740_020.R17_QuoReddEseColumn.ColumnName, bolNegative)
        End Get
    End Property
#End Region
#Region "R17_Ese463"

    ''' <summary>
    ''' R17_Ese463 repeats the Long trio for R17_Ese463Column.
    ''' </summary>
    Public Overloads Property R17_Ese463 As Long
        Get
                Return GetFieldlong(Me.Item(dt740_020.R17_Ese463Column), dt740_020.R17_Ese463Column.ColumnName, Nothing)
        End Get
        Set(value As Long)
                SetField(Me.Item(dt740_020.R17_Ese463Column), value, dt740_020.R17_Ese463Column.ColumnName)
        End Set
    End Property

    Public Overloads ReadOnly Property R17_Ese463(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me.Item(dt740_020.R17_Ese463Column), dt740_020.R17_Ese463Column.ColumnName, bolNegative)
        End Get
    End Property
#End Region
#Region "R17_RedLav721"

    ''' <summary>
    ''' R17_RedLav721 is a plain Long column with the same getter, setter and flag overload.
    ''' </summary>
    Public Overloads Property R17_RedLav721 As Long
        Get
                Return GetFieldlong(Me.Item(dt740_020.R17_RedLav721Column), dt740_020.R17_RedLav721Column.ColumnName, Nothing)
        End Get
        Set(value As Long)
                SetField(Me.Item(dt740_020.R17_RedLav721Column), value, dt740_020.R17_RedLav721Column.ColumnName)
        End Set
    End Property

    Public Overloads ReadOnly Property R17_RedLav721(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me.Item(dt740_020.R17_RedLav721Column), dt740_020.R17_RedLav721Column.ColumnName, bolNegative)
        End Get
    End Property
#End Region
#Region "R17_Bonus723"

    ''' <summary>
    ''' R17_Bonus723 follows the same Long pattern. R17_GGBonus726 below is the Short column next to
    ''' it.
    ''' </summary>
    Public Overloads Property R17_Bonus723 As Long
        Get
                Return GetFieldlong(Me.Item(dt740_020.R17_Bonus723Column), dt740_020.R17_Bonus723Column.ColumnName, Nothing)
        End Get
        Set(value As Long)
                SetField(Me.Item(dt740_020.R17_Bonus723Column), value, dt740_020.R17_Bonus723Column.ColumnName)
        End Set
    End Property

    Public Overloads ReadOnly Property R17_Bonus723(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me.Item(dt740_020.R17_Bonus723Column), dt740_020.R17_Bonus723Column.ColumnName, bolNegative)
        End Get
    End Property
#End Region
#Region "R17_GGBonus726"

    ''' <summary>
    ''' This is a Short column with no allowed-value list. Compare R17_CodTra390, whose setter
    ''' filters the value before storing it.
    ''' </summary>
    Public Property R17_GGBonus726 As Short
        Get
            Return GetFieldShort(Me.Item(dt740_020.R17_GGBonus726Column), dt740_020.R17_GGBonus726Column.ColumnName)
        End Get
        Set(value As Short)
                ' Any Short is stored without a range or list check, unlike the coded Short
                ' columns in this class.
                SetField(Me.Item(dt740_020.R17_GGBonus726Column), value, dt740_020.R17_GGBonus726Column.ColumnName)
        End Set
    End Property

#End Region
#Region "R17_DaCU"

    ''' <summary>
    ''' R17_DaCU is a String column read through GetFieldString, which takes no bolNegative flag.
    ''' </summary>
    Public Property R17_DaCU As String
        Get
            Return GetFieldString(Me.Item(dt740_020.R17_DaCUColumn), dt740_020.R17_DaCUColumn.ColumnName)
        End Get
        Set(value As String)
                ' The string, including Nothing or an empty string, is passed straight to SetField
                ' with no format check in this setter.
                SetField(Me.Item(dt740_020.R17_DaCUColumn), value, dt740_020.R17_DaCUColumn.ColumnName)
        End Set
    End Property

#End Region
#Region "R18_CodPen"

    ''' <summary>
    ''' The R18 columns start here. Their coded setters use the same lists as the matching R19
    ''' columns in the other partial file; for example, R18_TfrAssente and R19_TfrAssente both
    ''' accept "0|1|2".
    ''' </summary>
    Public Property R18_CodPen As Short
        Get
            ' The getter applies no list check, so it returns whatever Short the cell holds.
            Return GetFieldShort(Me.Item(dt740_020.R18_CodPenColumn), dt740_020.R18_CodPenColumn.ColumnName)
        End Get
        Set(value As Short)
                ' Allowed codes are 0 to 4 and 7 to 9, checked with the same substring test. For
                ' example, 5 or 6 shows the message and leaves the column unchanged.
                If Not "0|1|2|3|4|7|8|9".Contains(value.ToString) Then
                    ' The message names the rejected value and the column. Nothing is written to
                    ' the row on this branch.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R18_CodPen della tabella 740_020", value.ToString))
                Else
                ' Only a listed digit reaches this call, so values set through this property are
                ' limited to 0 to 4 or 7 to 9.
                SetField(Me.Item(dt740_020.R18_CodPenColumn), value, dt740_020.R18_CodPenColumn.ColumnName)
            End If

        End Set
    End Property

#End Region
#Region "R18_TfrAssente"

    ''' <summary>
    ''' R18_TfrAssente is a coded Short column with the same 0, 1 or 2 list as R17_CodTra390.
    ''' </summary>
    Public Property R18_TfrAssente As Short
        Get
            Return GetFieldShort(Me.Item(dt740_020.R18_TfrAssenteColumn), dt740_020.R18_TfrAssenteColumn.ColumnName)
        End Get
        Set(value As Short)
                ' Uses the same single-digit substring test as R17_CodTra390 and allows 0, 1 or 2.
                If Not "0|1|2".Contains(value.ToString) Then
                    ' With 5, for example, "5" is not found in "0|1|2", so only this message runs
                    ' and the previous value stays in the cell.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R18_TfrAssente della tabella 740_020", value.ToString))
                Else
                SetField(Me.Item(dt740_020.R18_TfrAssenteColumn), value, dt740_020.R18_TfrAssenteColumn.ColumnName)
            End If

        End Set
    End Property

#End Region
#Region "R18_AzzGG"

    ''' <summary>
    ''' R18_AzzGG is a String column stored without validation, like R17_DaCU.
    ''' </summary>
    Public Property R18_AzzGG As String
        Get
            Return GetFieldString(Me.Item(dt740_020.R18_AzzGGColumn), dt740_020.R18_AzzGGColumn.ColumnName)
        End Get
        Set(value As String)
                SetField(Me.Item(dt740_020.R18_AzzGGColumn), value, dt740_020.R18_AzzGGColumn.ColumnName)
        End Set
    End Property

#End Region
#Region "R18_GGTot"

    ''' <summary>
    ''' R18_GGTot is a Short column with no list, unlike R18_TfrAssente above, which filters its
    ''' values.
    ''' </summary>
    Public Property R18_GGTot As Short
        Get
            Return GetFieldShort(Me.Item(dt740_020.R18_GGTotColumn), dt740_020.R18_GGTotColumn.ColumnName)
        End Get
        Set(value As Short)
                ' Any Short is stored without a range or list check here.
                SetField(Me.Item(dt740_020.R18_GGTotColumn), value, dt740_020.R18_GGTotColumn.ColumnName)
        End Set
    End Property

#End Region
#Region "R18_Redd"

    ''' <summary>
    ''' R18_Redd goes back to the Long trio of property, setter and flag overload.
    ''' </summary>
    Public Overloads Property R18_Redd As Long
        Get
                Return GetFieldlong(Me.Item(dt740_020.R18_ReddColumn), dt740_020.R18_ReddColumn.ColumnName, Nothing)
        End Get
        Set(value As Long)
                SetField(Me.Item(dt740_020.R18_ReddColumn), value, dt740_020.R18_ReddColumn.ColumnName)
        End Set
    End Property

    Public Overloads ReadOnly Property R18_Redd(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me.Item(dt740_020.R18_ReddColumn), dt740_020.R18_ReddColumn.ColumnName, bolNegative)
        End Get
    End Property
#End Region
#Region "R18_ReddEsteri"

    ''' <summary>
    ''' R18_ReddEsteri is a coded Short column whose list skips 4.
    ''' </summary>
    Public Property R18_ReddEsteri As Short
        Get
            Return GetFieldShort(Me.Item(dt740_020.R18_ReddEsteriColumn), dt740_020.R18_ReddEsteriColumn.ColumnName)
        End Get
        Set(value As Short)
                ' Allowed codes are 0 to 3, 5 and 6, so 4 is rejected and the stored value stays
                ' as it was.
                If Not "0|1|2|3|5|6".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R18_ReddEsteri della tabella 740_020", value.ToString))
                Else
                ' The value is stored only for 0, 1, 2, 3, 5 or 6; for example, 6 is stored and 7
                ' is rejected.
                SetField(Me.Item(dt740_020.R18_ReddEsteriColumn), value, dt740_020.R18_ReddEsteriColumn.ColumnName)
            End If

        End Set
    End Property

#End Region
#Region "R18_Riten"

    ''' <summary>
    ''' R18_Riten is a Long column with the same access pattern as R17_Riten, bound to its own R18
    ''' column object.
    ''' </summary>
    Public Overloads Property R18_Riten As Long
        Get
                Return GetFieldlong(Me.Item(dt740_020.R18_RitenColumn), dt740_020.R18_RitenColumn.ColumnName, Nothing)
        End Get
        Set(value As Long)
                SetField(Me.Item(dt740_020.R18_RitenColumn), value, dt740_020.R18_RitenColumn.ColumnName)
        End Set
    End Property

    Public Overloads ReadOnly Property R18_Riten(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me.Item(dt740_020.R18_RitenColumn), dt740_020.R18_RitenColumn.ColumnName, bolNegative)
        End Get
    End Property
#End Region
#Region "R18_RITA"

    ''' <summary>
    ''' R18_RITA mirrors R17_RITA for the R18 column.
    ''' </summary>
    Public Overloads Property R18_RITA As Long
        Get
                Return GetFieldlong(Me.Item(dt740_020.R18_RITAColumn), dt740_020.R18_RITAColumn.ColumnName, Nothing)
        End Get
        Set(value As Long)
                SetField(Me.Item(dt740_020.R18_RITAColumn), value, dt740_020.R18_RITAColumn.ColumnName)
        End Set
    End Property

    Public Overloads ReadOnly Property R18_RITA(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me.Item(dt740_020.R18_RITAColumn), dt740_020.R18_RITAColumn.ColumnName, bolNegative)
        End Get
    End Property
#End Region
#Region "R18_AddReg"

    ''' <summary>
    ''' R18_AddReg is the same Long trio for R18_AddRegColumn.
    ''' </summary>
    Public Overloads Property R18_AddReg As Long
        Get
                Return GetFieldlong(Me.Item(dt740_020.R18_AddRegColumn), dt740_020.R18_AddRegColumn.ColumnName, Nothing)
        End Get
        Set(value As Long)
                SetField(Me.Item(dt740_020.R18_AddRegColumn), value, dt740_020.R18_AddRegColumn.ColumnName)
        End Set
    End Property

    Public Overloads ReadOnly Property R18_AddReg(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me.Item(dt740_020.R18_AddRegColumn), dt740_020.R18_AddRegColumn.ColumnName, bolNegative)
        End Get
    End Property
#End Region
#Region "R18_Acc"

    ''' <summary>
    ''' R18_Acc is bound to R18_AccColumn. R18_AccCor is a separate column whose accessors sit in
    ''' the other partial file.
    ''' </summary>
    Public Overloads Property R18_Acc As Long
        Get
                Return GetFieldlong(Me.Item(dt740_020.R18_AccColumn), dt740_020.R18_AccColumn.ColumnName, Nothing)
        End Get
        Set(value As Long)
                SetField(Me.Item(dt740_020.R18_AccColumn), value, dt740_020.R18_AccColumn.ColumnName)
        End Set
    End Property

    Public Overloads ReadOnly Property R18_Acc(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me.Item(dt740_020.R18_AccColumn), dt740_020.R18_AccColumn.ColumnName, bolNegative)
        End Get
    End Property
#End Region
#Region "R18_SaldoAddCom"

    ''' <summary>
    ''' R18_SaldoAddCom is the last R18 Long column in this part of the class and follows the same
    ''' trio.
    ''' </summary>
    Public Overloads Property R18_SaldoAddCom As Long
        Get
                Return GetFieldlong(Me.Item(dt740_020.R18_SaldoAddComColumn), dt740_020.R18_SaldoAddComColumn.ColumnName, Nothing)
        End Get
        Set(value As Long)
                SetField(Me.Item(dt740_020.R18_SaldoAddComColumn), value, dt740_020.R18_SaldoAddComColumn.ColumnName)
        End Set
    End Property

    Public Overloads ReadOnly Property R18_SaldoAddCom(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me.Item(dt740_020.R18_SaldoAddComColumn), dt740_020.R18_SaldoAddComColumn.ColumnName, bolNegative)
        End Get
    End Property
#End Region
    End Class
End Class
