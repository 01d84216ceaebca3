Partial Public Class ds740_620
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_620Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Suppresses only the code-analysis warning about uncalled code. It has no effect at run
        ''' time.
        ''' </summary>
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R17_AccCor() As Long
            Get
                ' The parameterless getter always passes False for bolNegative. Use the read-only
                ' overload below when the other setting is needed.
                Return Me.GetFieldlong(Me(Me.dt740_620.R17_AccCorColumn), Me.dt740_620.R17_AccCorColumn.ColumnName, False)
            End Get
            Set
                ' Me(column) is the DataRow indexer, so SetField receives the column's current
                ' value first, then the new value, then the column name read from the same column
                ' object.
                Me.SetField(Me(Me.dt740_620.R17_AccCorColumn), value, Me.dt740_620.R17_AccCorColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only overload of the same column that lets the caller choose bolNegative. It has no
        ''' setter, so writes go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property R17_AccCor(ByVal bolNegative As Boolean) As Long
            Get
                ' Both R17_AccCor forms read the same column object and differ only in the third
                ' argument, so R17_AccCor(False) performs the same read as the plain getter.
                Return Me.GetFieldlong(Me(Me.dt740_620.R17_AccCorColumn), Me.dt740_620.R17_AccCorColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' GetFieldShort receives the raw cell value and the column name. The property is typed
        ''' Short, so an Integer outside -32768 to 32767 fails when it is converted to Short, before
        ''' the setter body runs.
        ''' </summary>
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R17_CodTra390() As Short
            Get
                ' Short columns are read without a bolNegative argument, unlike the Long columns,
                ' so they have no overload.
                Return Me.GetFieldShort(Me(Me.dt740_620.R17_CodTra390Column), Me.dt740_620.R17_CodTra390Column.ColumnName)
            End Get
            Set
                ' No allowed-value check here: any Short is stored, unlike R18_CodPen,
                ' R18_TfrAssente and R18_ReddEsteri.
                Me.SetField(Me(Me.dt740_620.R17_CodTra390Column), value, Me.dt740_620.R17_CodTra390Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic chooses between the two R17_Tra391 properties by argument count. An
        ''' assignment such as row.R17_Tra391 = x goes to this writable form, while a read such as
        ''' row.R17_Tra391(True) goes to the read-only overload.
        ''' </summary>
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R17_Tra391() As Long
            Get
                ' The column name passed with the cell value comes from the column object itself,
                ' so a renamed column needs no literal updated here. The message texts further
                ' down are the exception.
                Return Me.GetFieldlong(Me(Me.dt740_620.R17_Tra391Column), Me.dt740_620.R17_Tra391Column.ColumnName, False)
            End Get
            Set
                ' A Short or Integer argument widens to Long on assignment, so smaller integer
                ' values reach SetField already as Long.
                Me.SetField(Me(Me.dt740_620.R17_Tra391Column), value, Me.dt740_620.R17_Tra391Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' An assignment through the flagged form, such as R17_Tra391(True) = 5, does not compile,
        ''' because this overload declares no Set accessor.
        ''' </summary>
        Public ReadOnly Property R17_Tra391(ByVal bolNegative As Boolean) As Long
            Get
                ' Each call reads the cell again through the indexer. The row keeps no copy of the
                ' value, so the next read sees a value just written through SetField.
                Return Me.GetFieldlong(Me(Me.dt740_620.R17_Tra391Column), Me.dt740_620.R17_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' R17_QuoReddEse is a Long amount with no check in its setter, so zero and negative
        ''' amounts are stored like any other value.
        ''' </summary>
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R17_QuoReddEse() As Long
            Get
                ' If the cell is null, the DataRow indexer yields DBNull.Value. GetFieldlong, not
                ' this property, decides what is returned in that case.
                Return Me.GetFieldlong(Me(Me.dt740_620.R17_QuoReddEseColumn), Me.dt740_620.R17_QuoReddEseColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_620.R17_QuoReddEseColumn), value, Me.dt740_620.R17_QuoReddEseColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R17_QuoReddEse(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R17_QuoReddEseColumn), Me.dt740_620.R17_QuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Example: after row.R17_Ese463 = 1200, both row.R17_Ese463 and row.R17_Ese463(False) read
        ''' R17_Ese463Column through GetFieldlong with the flag False.
        ''' </summary>
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R17_Ese463() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R17_Ese463Column), Me.dt740_620.R17_Ese463Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_620.R17_Ese463Column), value, Me.dt740_620.R17_Ese463Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R17_Ese463(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R17_Ese463Column), Me.dt740_620.R17_Ese463Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The read-only R17_RedLav721 below reads this same R17_RedLav721Column. There is no
        ''' separate column for the flagged read.
        ''' </summary>
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R17_RedLav721() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R17_RedLav721Column), Me.dt740_620.R17_RedLav721Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_620.R17_RedLav721Column), value, Me.dt740_620.R17_RedLav721Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R17_RedLav721(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R17_RedLav721Column), Me.dt740_620.R17_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' R17_GGBonus726 further down is a separate Short column. Writing this Long amount does
        ''' not touch it, and the two are read and written independently.
        ''' </summary>
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R17_Bonus723() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R17_Bonus723Column), Me.dt740_620.R17_Bonus723Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_620.R17_Bonus723Column), value, Me.dt740_620.R17_Bonus723Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R17_Bonus723(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R17_Bonus723Column), Me.dt740_620.R17_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R17_GGBonus726() As Short
            Get
                ' Any Short is stored as given; there is no range or allowed-value check on this
                ' day count.
                Return Me.GetFieldShort(Me(Me.dt740_620.R17_GGBonus726Column), Me.dt740_620.R17_GGBonus726Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_620.R17_GGBonus726Column), value, Me.dt740_620.R17_GGBonus726Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' R17_DaCU closes the R17 group. R18_CodPen, which comes next, begins the columns whose
        ''' setters test the value against a list.
        ''' </summary>
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R17_DaCU() As String
            Get
                ' String columns are read and written as given; this row applies no length or
                ' content check.
                Return Me.GetFieldString(Me(Me.dt740_620.R17_DaCUColumn), Me.dt740_620.R17_DaCUColumn.ColumnName)
            End Get
            Set
                ' A Nothing string is handed to SetField as it is. How it ends up in the column
                ' depends on SetField, not on this property.
                Me.SetField(Me(Me.dt740_620.R17_DaCUColumn), value, Me.dt740_620.R17_DaCUColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Codes 5 and 6 are missing from R18_CodPen's list, so they are refused here, although
        ''' R18_ReddEsteri accepts them for its own column.
        ''' </summary>
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R18_CodPen() As Short
            Get
                ' The getter applies no list check. A value that reached the column by a route
                ' other than this setter is returned even if the setter would refuse it.
                Return Me.GetFieldShort(Me(Me.dt740_620.R18_CodPenColumn), Me.dt740_620.R18_CodPenColumn.ColumnName)
            End Get
            Set
                ' The allowed codes are checked by a substring search in a pipe-separated list. A
                ' Short's text holds only digits and a minus sign, never a pipe, so exactly the
                ' listed single digits pass. For example, 7 gives "7" and is stored, while 5, 10
                ' ("10") and -1 ("-1") are all rejected.
                If Not "0|1|2|3|4|7|8|9".Contains(value.ToString) Then
                    ' A rejected value raises no exception. The setter shows a modal message box
                    ' and returns, so the caller cannot tell that the assignment did not happen.
                    ' The column and table names in the message are literals and must be kept in
                    ' step if the column is renamed.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R18_CodPen della tabella 740_620",value.ToString),MsgBoxStyle.OkOnly)
                    ' Leaving here skips SetField, so the column keeps the value it held before
                    ' the assignment.
                    Exit Property
                End If
                ' Reached only for one of the listed codes.
                Me.SetField(Me(Me.dt740_620.R18_CodPenColumn), value, Me.dt740_620.R18_CodPenColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' As with R18_CodPen, only assignments are filtered, and the getter returns the stored
        ''' Short unchanged.
        ''' </summary>
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R18_TfrAssente() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.R18_TfrAssenteColumn), Me.dt740_620.R18_TfrAssenteColumn.ColumnName)
            End Get
            Set
                ' Same substring rule with a shorter list: only 0, 1 and 2 are stored. A value of
                ' 3 or any two-digit value shows the message and leaves the column unchanged.
                If Not "0|1|2".Contains(value.ToString) Then
                    ' The {0} placeholder is filled from value.ToString, the same text that was
                    ' searched, so the message shows exactly the string that failed the test.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R18_TfrAssente della tabella 740_620",value.ToString),MsgBoxStyle.OkOnly)
                    Exit Property
                End If
                ' Example: 2 becomes "2", which "0|1|2" contains, so the value is stored on this
                ' line.
                Me.SetField(Me(Me.dt740_620.R18_TfrAssenteColumn), value, Me.dt740_620.R18_TfrAssenteColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' R18_AzzGG is a String column, so no list check applies even though the Short codes next
        ''' to it are filtered.
        ''' </summary>
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R18_AzzGG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_620.R18_AzzGGColumn), Me.dt740_620.R18_AzzGGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_620.R18_AzzGGColumn), value, Me.dt740_620.R18_AzzGGColumn.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R18_GGTot() As Short
            Get
                ' Stored without a range check, so a negative or oversized day count is not
                ' refused here.
                Return Me.GetFieldShort(Me(Me.dt740_620.R18_GGTotColumn), Me.dt740_620.R18_GGTotColumn.ColumnName)
            End Get
            Set
                ' Example: assigning -5 stores -5, because nothing between the start of the setter
                ' and SetField looks at the value.
                Me.SetField(Me(Me.dt740_620.R18_GGTotColumn), value, Me.dt740_620.R18_GGTotColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' R18_Redd is the first Long amount of the R18 group. Its plain getter and its flagged
        ''' overload both read R18_ReddColumn.
        ''' </summary>
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R18_Redd() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R18_ReddColumn), Me.dt740_620.R18_ReddColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_620.R18_ReddColumn), value, Me.dt740_620.R18_ReddColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R18_Redd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R18_ReddColumn), Me.dt740_620.R18_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' R18_ReddEsteri uses a third list, separate from the CodPen and TfrAssente lists. Each
        ''' coded column carries its own literal list, so editing one leaves the others as they are.
        ''' </summary>
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R18_ReddEsteri() As Short
            Get
                ' Reads are not filtered: the stored code comes back as GetFieldShort returns it.
                Return Me.GetFieldShort(Me(Me.dt740_620.R18_ReddEsteriColumn), Me.dt740_620.R18_ReddEsteriColumn.ColumnName)
            End Get
            Set
                ' Code 4 is not in this list, so assigning 4 is refused like any value outside the
                ' list. The accepted codes are 0, 1, 2, 3, 5 and 6.
                If Not "0|1|2|3|5|6".Contains(value.ToString) Then
                    ' Each coded column's message follows the same wording with its own column
                    ' name, written as a literal.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R18_ReddEsteri della tabella 740_620",value.ToString),MsgBoxStyle.OkOnly)
                    Exit Property
                End If
                ' Example: 56 becomes "56". The list has a pipe between 5 and 6, so that substring
                ' is absent and this line is not reached, while 5 alone reaches it.
                Me.SetField(Me(Me.dt740_620.R18_ReddEsteriColumn), value, Me.dt740_620.R18_ReddEsteriColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' R18_Riten is a Long amount with no check in its setter, so any value, including a
        ''' negative one, goes straight to SetField.
        ''' </summary>
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R18_Riten() As Long
            Get
                ' As with the other Long getters, the parameterless form always uses False for the
                ' flag. The caller picks the flag only through the overload below.
                Return Me.GetFieldlong(Me(Me.dt740_620.R18_RitenColumn), Me.dt740_620.R18_RitenColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_620.R18_RitenColumn), value, Me.dt740_620.R18_RitenColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R18_Riten(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R18_RitenColumn), Me.dt740_620.R18_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R18_RITA() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R18_RITAColumn), Me.dt740_620.R18_RITAColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_620.R18_RITAColumn), value, Me.dt740_620.R18_RITAColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R18_RITA(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R18_RITAColumn), Me.dt740_620.R18_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R18_AddReg() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R18_AddRegColumn), Me.dt740_620.R18_AddRegColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_620.R18_AddRegColumn), value, Me.dt740_620.R18_AddRegColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R18_AddReg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R18_AddRegColumn), Me.dt740_620.R18_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' R18_Acc and R18_AccCor are separate columns. The shared prefix does not link them, and
        ''' writing one leaves the other unchanged.
        ''' </summary>
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R18_Acc() As Long
            Get
                ' Example: row.R18_Acc = 0 stores 0. The row substitutes no default, so the next
                ' read returns whatever GetFieldlong makes of that stored zero.
                Return Me.GetFieldlong(Me(Me.dt740_620.R18_AccColumn), Me.dt740_620.R18_AccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_620.R18_AccColumn), value, Me.dt740_620.R18_AccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R18_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R18_AccColumn), Me.dt740_620.R18_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' R18_SaldoAddCom follows the same Long pattern: a writable property with the flag fixed
        ''' to False, and a read-only overload that takes the flag.
        ''' </summary>
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R18_SaldoAddCom() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R18_SaldoAddComColumn), Me.dt740_620.R18_SaldoAddComColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_620.R18_SaldoAddComColumn), value, Me.dt740_620.R18_SaldoAddComColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R18_SaldoAddCom(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R18_SaldoAddComColumn), Me.dt740_620.R18_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The R18 properties from here on repeat the R17 names, but each one is bound to its own
        ''' R18 column. A change made to one group does not carry over to the other.
        ''' </summary>
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R18_AccCor() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R18_AccCorColumn), Me.dt740_620.R18_AccCorColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_620.R18_AccCorColumn), value, Me.dt740_620.R18_AccCorColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R18_AccCor(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R18_AccCorColumn), Me.dt740_620.R18_AccCorColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R18_CodTra390() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.R18_CodTra390Column), Me.dt740_620.R18_CodTra390Column.ColumnName)
            End Get
            Set
                ' Like R17_CodTra390, this code is stored without an allowed-value check.
                Me.SetField(Me(Me.dt740_620.R18_CodTra390Column), value, Me.dt740_620.R18_CodTra390Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Although it shares its suffix with R18_CodTra390, this property holds a Long amount in
        ''' its own column. The two are not checked against each other.
        ''' </summary>
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R18_Tra391() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R18_Tra391Column), Me.dt740_620.R18_Tra391Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_620.R18_Tra391Column), value, Me.dt740_620.R18_Tra391Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R18_Tra391(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R18_Tra391Column), Me.dt740_620.R18_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R18_QuoReddEse() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R18_QuoReddEseColumn), Me.dt740_620.R18_QuoReddEseColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_620.R18_QuoReddEseColumn), value, Me.dt740_620.R18_QuoReddEseColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R18_QuoReddEse(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R18_QuoReddEseColumn), Me.dt740_620.R18_QuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R18_Ese463() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R18_Ese463Column), Me.dt740_620.R18_Ese463Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_620.R18_Ese463Column), value, Me.dt740_620.R18_Ese463Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last member in this part of _740_620Row. The R18 group continues with
        ''' R18_RedLav721 in the other partial part of the same class.
        ''' </summary>
        Public ReadOnly Property R18_Ese463(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R18_Ese463Column), Me.dt740_620.R18_Ese463Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
