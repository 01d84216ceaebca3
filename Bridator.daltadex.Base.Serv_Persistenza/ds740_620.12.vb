Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_620
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_620Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' The attribute only silences the CA1811 unused-private-code rule for this member and has
        ''' no runtime effect. The same holds for every accessor below.
        ''' </summary>
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public ReadOnly Property R13_Ese463(ByVal bolNegative As Boolean) As Global.System.Int64
            Get
                ' The current cell value and the column name are passed together. The caller's
                ' flag is forwarded unchanged to GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt740_620.R13_Ese463Column), Me.dt740_620.R13_Ese463Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Me(column) is the row's default indexer, the same DataRow lookup by DataColumn that Item
        ''' performs. This call therefore reaches the same cell content as an explicit
        ''' Me.Item(column) would.
        ''' </summary>
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R13_RedLav721 As Global.System.Int64
            Get
                ' The parameterless getter always passes False. It therefore returns the same
                ' number as the overload below called with False, and only the overload lets the
                ' caller choose the flag.
                Return Me.GetFieldlong(Me(Me.dt740_620.R13_RedLav721Column), Me.dt740_620.R13_RedLav721Column.ColumnName, false)
            End Get
            Set
                ' No range or sign check is made on amounts, so any Int64, including zero and
                ' negative values, reaches SetField.
                Me.SetField(Me(Me.dt740_620.R13_RedLav721Column), value, Me.dt740_620.R13_RedLav721Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' VB chooses between this overload and the read-write R13_RedLav721 by argument list.
        ''' R13_RedLav721(True) selects this read-only form, and assigning to R13_RedLav721(True)
        ''' does not compile, because this form has no setter.
        ''' </summary>
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public ReadOnly Property R13_RedLav721(ByVal bolNegative As Boolean) As Global.System.Int64
            Get
                ' The overload holds no state; each call computes its result from the cell and
                ' from the flag it is given at that moment.
                Return Me.GetFieldlong(Me(Me.dt740_620.R13_RedLav721Column), Me.dt740_620.R13_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' SetField is called with no type argument, so the compiler picks the call from the
        ''' argument types, where value is already Int64 because of the property type.
        ''' </summary>
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R13_Bonus723 As Global.System.Int64
            Get
                ' R13_Bonus723's plain getter hard-codes False, so a caller who needs the other
                ' flag value must use the overload below.
                Return Me.GetFieldlong(Me(Me.dt740_620.R13_Bonus723Column), Me.dt740_620.R13_Bonus723Column.ColumnName, false)
            End Get
            Set
                ' The Int64 is stored through SetField, with the cell's current content and the
                ' column name as the other two arguments.
                Me.SetField(Me(Me.dt740_620.R13_Bonus723Column), value, Me.dt740_620.R13_Bonus723Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' R13_Bonus723(True) and R13_Bonus723(False) read the same cell; they differ only in the
        ''' last argument GetFieldlong receives.
        ''' </summary>
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public ReadOnly Property R13_Bonus723(ByVal bolNegative As Boolean) As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R13_Bonus723Column), Me.dt740_620.R13_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' As an Int16 property, this accepts -32768 to 32767. A caller converting a wider number
        ''' first, for example CShort(40000), gets an OverflowException before the setter is
        ''' reached, so the column is left unchanged.
        ''' </summary>
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R13_GGBonus726 As Global.System.Int16
            Get
                ' Int16 columns are read with GetFieldShort and no sign flag, which is why none of
                ' them has a bolNegative overload.
                Return Me.GetFieldShort(Me(Me.dt740_620.R13_GGBonus726Column), Me.dt740_620.R13_GGBonus726Column.ColumnName)
            End Get
            Set
                ' Day counts are stored without a check, so zero and negative Int16 values are
                ' written as given.
                Me.SetField(Me(Me.dt740_620.R13_GGBonus726Column), value, Me.dt740_620.R13_GGBonus726Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Among the R13 accessors in this class, R13_DaCU alone is a String; nothing here trims,
        ''' pads or limits its length before SetField.
        ''' </summary>
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R13_DaCU As Global.System.String
            Get
                ' String columns are read without a flag and written without a check, so an empty
                ' string or Nothing goes to SetField unchanged.
                Return Me.GetFieldString(Me(Me.dt740_620.R13_DaCUColumn), Me.dt740_620.R13_DaCUColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_620.R13_DaCUColumn), value, Me.dt740_620.R13_DaCUColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' A refused write leaves the earlier code in place, so reading R14_CodPen back straight
        ''' after assigning it shows whether the new code was accepted. For example, assigning 5
        ''' over a stored 3 leaves the getter returning 3.
        ''' </summary>
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R14_CodPen As Global.System.Int16
            Get
                ' Coded fields are read back without validation. A value that reached the column
                ' by another path is returned even if the setter below would refuse it.
                Return Me.GetFieldShort(Me(Me.dt740_620.R14_CodPenColumn), Me.dt740_620.R14_CodPenColumn.ColumnName)
            End Get
            Set
                ' The allowed codes sit in one pipe-separated string and are tested with
                ' String.Contains, which is a substring test. Int16.ToString never yields a pipe,
                ' so a value passes only when its decimal text appears as a run of characters in
                ' the list. With single digits that means exact matches: 4 passes, 5 fails, and
                ' 10, 34 and -1 fail too. If a multi-digit code is ever added, each of its digits
                ' also becomes acceptable on its own: a list of "0|12" would let 1 and 2 through.
                If Not "0|1|2|3|4|7|8|9".Contains(value.ToString()) Then
                    ' A rejected value is never written. The column keeps what it held before, no
                    ' exception is raised, and the caller gets no return value to test. MsgBox is
                    ' modal, so the setter does not return until the message is dismissed.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R14_CodPen della tabella 740_620", value.ToString()))
                Else
                    ' This is the only branch that writes, so this setter stores only codes that
                    ' passed the list test above.
                    Me.SetField(Me(Me.dt740_620.R14_CodPenColumn), value, Me.dt740_620.R14_CodPenColumn.ColumnName)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Traced through the test: 1 gives "1", which occurs in "0|1|2", so it is stored, and 0
        ''' and 2 pass the same way. 12 gives "12", and the string holds "1|2" but not "12", so it
        ''' is refused.
        ''' </summary>
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R14_TfrAssente As Global.System.Int16
            Get
                ' R14_TfrAssente's getter returns whatever Int16 GetFieldShort yields for the
                ' cell, without mapping 0, 1 or 2 to any other value.
                Return Me.GetFieldShort(Me(Me.dt740_620.R14_TfrAssenteColumn), Me.dt740_620.R14_TfrAssenteColumn.ColumnName)
            End Get
            Set
                ' The same substring test applies here, so only 0, 1 and 2 are stored.
                If Not "0|1|2".Contains(value.ToString()) Then
                    ' MsgBox called with only a prompt shows an OK button and uses the application
                    ' title. The text reports the refused value and names R14_TfrAssente, so a
                    ' copied block needs both the list and this name changed.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R14_TfrAssente della tabella 740_620", value.ToString()))
                Else
                    Me.SetField(Me(Me.dt740_620.R14_TfrAssenteColumn), value, Me.dt740_620.R14_TfrAssenteColumn.ColumnName)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' R14_AzzGG is typed String while R14_GGTot below is Int16; no conversion between the two
        ''' takes place in these accessors.
        ''' </summary>
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R14_AzzGG As Global.System.String
            Get
                Return Me.GetFieldString(Me(Me.dt740_620.R14_AzzGGColumn), Me.dt740_620.R14_AzzGGColumn.ColumnName)
            End Get
            Set
                ' No length or content check happens in this setter; what SetField does with the
                ' text decides how it is stored.
                Me.SetField(Me(Me.dt740_620.R14_AzzGGColumn), value, Me.dt740_620.R14_AzzGGColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' R14_GGTot takes any Int16 without a list check, in contrast with the coded R14 columns
        ''' around it.
        ''' </summary>
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R14_GGTot As Global.System.Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.R14_GGTotColumn), Me.dt740_620.R14_GGTotColumn.ColumnName)
            End Get
            Set
                ' Zero and negative Int16 values are written here as well; nothing compares this
                ' column with R14_GGBonus726 or any other Int16 column.
                Me.SetField(Me(Me.dt740_620.R14_GGTotColumn), value, Me.dt740_620.R14_GGTotColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R14_Redd As Global.System.Int64
            Get
                ' From here the R14 amounts repeat the R13 pattern field for field. Each has a
                ' read-write property that reads with False and a read-only overload that takes
                ' the flag.
                Return Me.GetFieldlong(Me(Me.dt740_620.R14_ReddColumn), Me.dt740_620.R14_ReddColumn.ColumnName, false)
            End Get
            Set
                ' Like the other Int64 setters in this class, this one passes value on with no
                ' list test; of the Int16 setters, only some check their input.
                Me.SetField(Me(Me.dt740_620.R14_ReddColumn), value, Me.dt740_620.R14_ReddColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public ReadOnly Property R14_Redd(ByVal bolNegative As Boolean) As Global.System.Int64
            Get
                ' R14_Redd(True) and R14_Redd(False) read the same cell; only GetFieldlong's third
                ' argument changes.
                Return Me.GetFieldlong(Me(Me.dt740_620.R14_ReddColumn), Me.dt740_620.R14_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' A two-digit value such as 56 gives "56". That text is not in "0|1|2|3|5|6", because a
        ''' pipe separates 5 from 6, so 56 is refused even though each digit is allowed on its own.
        ''' </summary>
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R14_ReddEsteri As Global.System.Int16
            Get
                ' The getter of R14_ReddEsteri does not exclude 4; it returns what GetFieldShort
                ' yields for the cell.
                Return Me.GetFieldShort(Me(Me.dt740_620.R14_ReddEsteriColumn), Me.dt740_620.R14_ReddEsteriColumn.ColumnName)
            End Get
            Set
                ' Only 0, 1, 2, 3, 5 and 6 are stored. 4 is refused even though it falls inside
                ' that range.
                If Not "0|1|2|3|5|6".Contains(value.ToString()) Then
                    ' The message shows the refused value rather than the list, so changing the
                    ' allowed codes above needs no change to this text.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R14_ReddEsteri della tabella 740_620", value.ToString()))
                Else
                    ' This write runs only after the list test passes; on the refusal path
                    ' SetField is not called at all.
                    Me.SetField(Me(Me.dt740_620.R14_ReddEsteriColumn), value, Me.dt740_620.R14_ReddEsteriColumn.ColumnName)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' R14_Riten, R14_RITA, R14_AddReg, R14_Acc, R14_SaldoAddCom and R14_AccCor are plain Int64
        ''' pairs, and each setter names a single column of its own.
        ''' </summary>
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R14_Riten As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R14_RitenColumn), Me.dt740_620.R14_RitenColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_620.R14_RitenColumn), value, Me.dt740_620.R14_RitenColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public ReadOnly Property R14_Riten(ByVal bolNegative As Boolean) As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R14_RitenColumn), Me.dt740_620.R14_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' R14_RITA and R14_Riten differ only in their column objects, R14_RITAColumn and
        ''' R14_RitenColumn. Swapping these similar names would read or write the wrong cell.
        ''' </summary>
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R14_RITA As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R14_RITAColumn), Me.dt740_620.R14_RITAColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_620.R14_RITAColumn), value, Me.dt740_620.R14_RITAColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public ReadOnly Property R14_RITA(ByVal bolNegative As Boolean) As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R14_RITAColumn), Me.dt740_620.R14_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R14_AddReg As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R14_AddRegColumn), Me.dt740_620.R14_AddRegColumn.ColumnName, false)
            End Get
            Set
                ' R14_AddReg has the same name ending as C8C_AddReg and C9_TotAddReg, yet none of
                ' those accessors reads or writes this column.
                Me.SetField(Me(Me.dt740_620.R14_AddRegColumn), value, Me.dt740_620.R14_AddRegColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public ReadOnly Property R14_AddReg(ByVal bolNegative As Boolean) As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R14_AddRegColumn), Me.dt740_620.R14_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' R14_Acc and R14_AccCor are separate columns; assigning one does not change the other.
        ''' </summary>
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R14_Acc As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R14_AccColumn), Me.dt740_620.R14_AccColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_620.R14_AccColumn), value, Me.dt740_620.R14_AccColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public ReadOnly Property R14_Acc(ByVal bolNegative As Boolean) As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R14_AccColumn), Me.dt740_620.R14_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R14_SaldoAddCom As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R14_SaldoAddComColumn), Me.dt740_620.R14_SaldoAddComColumn.ColumnName, false)
            End Get
            Set
                ' R14_SaldoAddCom is passed to SetField exactly as assigned; this setter applies
                ' no rounding, sign change or flag.
                Me.SetField(Me(Me.dt740_620.R14_SaldoAddComColumn), value, Me.dt740_620.R14_SaldoAddComColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public ReadOnly Property R14_SaldoAddCom(ByVal bolNegative As Boolean) As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R14_SaldoAddComColumn), Me.dt740_620.R14_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Writing R14_Acc and R14_AccCor in either order gives the same result, since neither
        ''' setter reads the other column.
        ''' </summary>
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R14_AccCor As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R14_AccCorColumn), Me.dt740_620.R14_AccCorColumn.ColumnName, false)
            End Get
            Set
                ' The flag from the read overloads plays no part in writing; R14_AccCor has only
                ' this one setter.
                Me.SetField(Me(Me.dt740_620.R14_AccCorColumn), value, Me.dt740_620.R14_AccCorColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public ReadOnly Property R14_AccCor(ByVal bolNegative As Boolean) As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R14_AccCorColumn), Me.dt740_620.R14_AccCorColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Assigning 3 here stores 3, while the C14_CodTra390 setter refuses the same value because
        ''' its list is "0|1|2". A number can therefore be kept in one CodTra390 column and refused
        ''' for the other.
        ''' </summary>
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R14_CodTra390 As Global.System.Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.R14_CodTra390Column), Me.dt740_620.R14_CodTra390Column.ColumnName)
            End Get
            Set
                ' Unlike the other coded Int16 columns, this one has no list, so any Int16 is
                ' stored.
                Me.SetField(Me(Me.dt740_620.R14_CodTra390Column), value, Me.dt740_620.R14_CodTra390Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' R14_Tra391 is an Int64 amount with the flagged overload, although R14_CodTra390 beside
        ''' it is an Int16 with no overload.
        ''' </summary>
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R14_Tra391 As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R14_Tra391Column), Me.dt740_620.R14_Tra391Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_620.R14_Tra391Column), value, Me.dt740_620.R14_Tra391Column.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public ReadOnly Property R14_Tra391(ByVal bolNegative As Boolean) As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R14_Tra391Column), Me.dt740_620.R14_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' R14_QuoReddEse matches C14QuoReddEse in layout but is bound to R14_QuoReddEseColumn; the
        ''' two are independent.
        ''' </summary>
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R14_QuoReddEse As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R14_QuoReddEseColumn), Me.dt740_620.R14_QuoReddEseColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_620.R14_QuoReddEseColumn), value, Me.dt740_620.R14_QuoReddEseColumn.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public ReadOnly Property R14_QuoReddEse(ByVal bolNegative As Boolean) As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R14_QuoReddEseColumn), Me.dt740_620.R14_QuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' R14_Ese463 has a settable property plus the flagged read, whereas R13_Ese463 above is
        ''' declared only as the flagged read-only overload, so it cannot be assigned through the
        ''' accessors declared here.
        ''' </summary>
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R14_Ese463 As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R14_Ese463Column), Me.dt740_620.R14_Ese463Column.ColumnName, false)
            End Get
            Set
                ' Writing R14_Ese463 has no effect on R13_Ese463, which reads a different column
                ' object.
                Me.SetField(Me(Me.dt740_620.R14_Ese463Column), value, Me.dt740_620.R14_Ese463Column.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public ReadOnly Property R14_Ese463(ByVal bolNegative As Boolean) As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R14_Ese463Column), Me.dt740_620.R14_Ese463Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' R14_RedLav721, R14_Bonus723 and R14_GGBonus726 mirror the R13 accessors with the same
        ''' suffixes. Each is bound to its own R14 column, so the R13 and R14 values are kept apart.
        ''' </summary>
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R14_RedLav721 As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R14_RedLav721Column), Me.dt740_620.R14_RedLav721Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_620.R14_RedLav721Column), value, Me.dt740_620.R14_RedLav721Column.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public ReadOnly Property R14_RedLav721(ByVal bolNegative As Boolean) As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R14_RedLav721Column), Me.dt740_620.R14_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R14_Bonus723 As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R14_Bonus723Column), Me.dt740_620.R14_Bonus723Column.ColumnName, false)
            End Get
            Set
                ' R14_Bonus723 and R13_Bonus723 are separate columns, so they can hold the same
                ' number or different ones.
                Me.SetField(Me(Me.dt740_620.R14_Bonus723Column), value, Me.dt740_620.R14_Bonus723Column.ColumnName)
            End Set
        End Property
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public ReadOnly Property R14_Bonus723(ByVal bolNegative As Boolean) As Global.System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_620.R14_Bonus723Column), Me.dt740_620.R14_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The same Int16 limits as for R13_GGBonus726 apply: only a value already converted to
        ''' Int16 can reach this setter.
        ''' </summary>
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R14_GGBonus726 As Global.System.Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt740_620.R14_GGBonus726Column), Me.dt740_620.R14_GGBonus726Column.ColumnName)
            End Get
            Set
                ' R14_GGBonus726 and R14_Bonus723 are written independently; no accessor compares
                ' this Int16 with the Int64 amount.
                Me.SetField(Me(Me.dt740_620.R14_GGBonus726Column), value, Me.dt740_620.R14_GGBonus726Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the text of its own column and does not fall back to R13_DaCU when
        ''' the cell is empty.
        ''' </summary>
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R14_DaCU As Global.System.String
            Get
                Return Me.GetFieldString(Me(Me.dt740_620.R14_DaCUColumn), Me.dt740_620.R14_DaCUColumn.ColumnName)
            End Get
            Set
                ' A value written here is stored without comparison to R13_DaCU. The two rows are
                ' independent columns.
                Me.SetField(Me(Me.dt740_620.R14_DaCUColumn), value, Me.dt740_620.R14_DaCUColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Traced for R15_CodPen: 9 gives "9", which is found at the end of the list, so it is
        ''' stored. 6 gives "6", which is absent, so it is refused and the old value stays.
        ''' </summary>
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property R15_CodPen As Global.System.Int16
            Get
                ' R15_CodPen's getter returns what GetFieldShort yields for its cell; R14_CodPen's
                ' value is not consulted here.
                Return Me.GetFieldShort(Me(Me.dt740_620.R15_CodPenColumn), Me.dt740_620.R15_CodPenColumn.ColumnName)
            End Get
            Set
                ' This uses the same list as R14_CodPen. A code added to one string is still
                ' refused by the other until both are changed.
                If Not "0|1|2|3|4|7|8|9".Contains(value.ToString()) Then
                    ' The value is formatted with value.ToString() both for the test and for this
                    ' message, so the text the user sees is the same text that failed the test.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R15_CodPen della tabella 740_620", value.ToString()))
                Else
                    ' Only codes that passed the list test reach this write; SetField receives the
                    ' existing cell content, the Int16 value and the column name.
                    Me.SetField(Me(Me.dt740_620.R15_CodPenColumn), value, Me.dt740_620.R15_CodPenColumn.ColumnName)
                End If
            End Set
        End Property
        
    End Class
    
End Class
