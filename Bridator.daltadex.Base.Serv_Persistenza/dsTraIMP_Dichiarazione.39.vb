Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class dsTraIMP_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    ''''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _IMP_072Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Allowed values are 0 through 5. The getter has no check, so an out-of-range value
        ''' already stored in the row is returned as it is.
        ''' </summary>
        Public Property CP11_Decadenza() As Short
            Get
                ' In this getter, assigning to the property name sets the return value; it is not
                ' a recursive call.
                Dim objVal As Object = Me.Item(Me.dtIMP_072.CP11_DecadenzaColumn)
                ' Me.Item hands back the cell as a boxed Object, or DBNull.Value when the cell
                ' holds no value. The write-back check below compares the cell with objVal as it
                ' stands after GetFieldShort returns, so how an empty cell reads as a Short is
                ' decided by the helper.
                CP11_Decadenza = Me.GetFieldShort(objVal, Me.dtIMP_072.CP11_DecadenzaColumn.ColumnName)
                ' The getter writes the cell back only if objVal no longer matches it, so a plain
                ' read is not a column assignment and raises no ColumnChanging or ColumnChanged
                ' events. Whatever change the helper made to objVal becomes the stored value.
                If Not Object.Equals(Me.Item(Me.dtIMP_072.CP11_DecadenzaColumn), objVal) Then Me.Item(Me.dtIMP_072.CP11_DecadenzaColumn) = objVal
            End Get
            Set
                ' This is a substring match on the pipe-separated list. For a Short, only "0" to
                ' "5" can match: no negative or multi-digit text appears in the list, and "|"
                ' never comes from Value.ToString.
                If Not "0|1|2|3|4|5".Contains(Value.ToString) Then
                    ' A rejected value leaves the column unchanged and raises no exception. The
                    ' only signal is a modal message box, so callers that need to know must read
                    ' the value back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CP11_Decadenza della tabella IMP_072", Value.ToString))
                Else
                    ' The setter starts from the current cell contents, not from Value, so
                    ' SetField sees both the old cell and the new value. The row itself is not
                    ' touched until the assignment after SetField, and it receives only what
                    ' objVal holds at that point.
                    Dim objVal As Object = Me.Item(Me.dtIMP_072.CP11_DecadenzaColumn)
                    ' The column name is only passed as text for the helper. It comes from the
                    ' same column object that indexes the row, so the name reported and the cell
                    ' written cannot drift apart.
                    Me.SetField(objVal, Value, Me.dtIMP_072.CP11_DecadenzaColumn.ColumnName)
                    ' Unlike the getter, this write-back is unconditional. Each accepted
                    ' assignment is a column assignment, even when objVal still equals what the
                    ' cell already held, so row-change handlers see every accepted set.
                    Me.Item(Me.dtIMP_072.CP11_DecadenzaColumn) = objVal
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This is a free-text column with no allowed-value check.
        ''' </summary>
        Public Property CP11_FinePrimoPerImp() As String
            Get
                ' For an empty string cell objVal is DBNull.Value. The text returned for it,
                ' whether Nothing, an empty string or something else, is chosen inside
                ' GetFieldString.
                Dim objVal As Object = Me.Item(Me.dtIMP_072.CP11_FinePrimoPerImpColumn)
                CP11_FinePrimoPerImp = Me.GetFieldString(objVal, Me.dtIMP_072.CP11_FinePrimoPerImpColumn.ColumnName)
                ' Object.Equals compares two strings by content, not by instance. If the helper
                ' puts back an equal string object, no write happens and the row is not changed by
                ' reading.
                If Not Object.Equals(Me.Item(Me.dtIMP_072.CP11_FinePrimoPerImpColumn), objVal) Then Me.Item(Me.dtIMP_072.CP11_FinePrimoPerImpColumn) = objVal
            End Get
            Set
                ' Writes to this column follow the same read, SetField and write-back sequence as
                ' the checked columns, but with no allowed-value test in front.
                Dim objVal As Object = Me.Item(Me.dtIMP_072.CP11_FinePrimoPerImpColumn)
                Me.SetField(objVal, Value, Me.dtIMP_072.CP11_FinePrimoPerImpColumn.ColumnName)
                ' Every call reaches this assignment. Any MaxLength declared on the column in the
                ' table would be enforced by the DataRow here, not by the property.
                Me.Item(Me.dtIMP_072.CP11_FinePrimoPerImpColumn) = objVal
            End Set
        End Property
        
        ''' <summary>
        ''' Whole-number amount. This parameterless getter is the same as calling S100_c3(False).
        ''' </summary>
        Public Property S100_c3() As Long
            Get
                Dim objVal As Object = Me.Item(Me.dtIMP_072.S100_c3Column)
                S100_c3 = Me.GetFieldlong(objVal, Me.dtIMP_072.S100_c3Column.ColumnName, False)
                ' Object.Equals on boxed numbers compares type as well as value. A boxed Long 250
                ' against a boxed Long 250 is equal and nothing is written. A boxed Integer 250
                ' against a boxed Long 250 is unequal, so the cell is reassigned.
                If Not Object.Equals(Me.Item(Me.dtIMP_072.S100_c3Column), objVal) Then Me.Item(Me.dtIMP_072.S100_c3Column) = objVal
            End Get
            Set
                Dim objVal As Object = Me.Item(Me.dtIMP_072.S100_c3Column)
                Me.SetField(objVal, Value, Me.dtIMP_072.S100_c3Column.ColumnName)
                ' The new amount reaches the row only through objVal. The assignment must
                ' therefore come after SetField: moved before it, the cell would get its old
                ' contents back and Value would be lost.
                Me.Item(Me.dtIMP_072.S100_c3Column) = objVal
            End Set
        End Property
        
        ''' <summary>
        ''' The bolNegative overload is read-only and only forwards the flag to GetFieldlong. The
        ''' shown code has no setter that takes the flag.
        ''' </summary>
        Public ReadOnly Property S100_c3(ByVal bolNegative As Boolean) As Long
            Get
                Dim objVal As Object = Me.Item(Me.dtIMP_072.S100_c3Column)
                ' Both S100_c3 overloads index the same S100_c3Column. A value stored through
                ' S100_c3() is therefore what S100_c3(True) and S100_c3(False) start from.
                S100_c3 = Me.GetFieldlong(objVal, Me.dtIMP_072.S100_c3Column.ColumnName, bolNegative)
                ' Although the property is ReadOnly, this getter still assigns the cell when
                ' GetFieldlong leaves objVal different from it. Reading with the flag can
                ' therefore modify the row.
                If Not Object.Equals(Me.Item(Me.dtIMP_072.S100_c3Column), objVal) Then Me.Item(Me.dtIMP_072.S100_c3Column) = objVal
            End Get
        End Property
        
        ''' <summary>
        ''' Same pattern as S100_c3. The parameterless getter passes False to GetFieldlong.
        ''' </summary>
        Public Property AltreSoglieCPB() As Long
            Get
                Dim objVal As Object = Me.Item(Me.dtIMP_072.AltreSoglieCPBColumn)
                AltreSoglieCPB = Me.GetFieldlong(objVal, Me.dtIMP_072.AltreSoglieCPBColumn.ColumnName, False)
                ' Because a read may be a column assignment, code that walks rows and only reads
                ' AltreSoglieCPB can still leave those rows changed.
                If Not Object.Equals(Me.Item(Me.dtIMP_072.AltreSoglieCPBColumn), objVal) Then Me.Item(Me.dtIMP_072.AltreSoglieCPBColumn) = objVal
            End Get
            Set
                Dim objVal As Object = Me.Item(Me.dtIMP_072.AltreSoglieCPBColumn)
                Me.SetField(objVal, Value, Me.dtIMP_072.AltreSoglieCPBColumn.ColumnName)
                ' No range or sign check comes before this assignment. A negative Long, for
                ' instance -500, reaches the cell in whatever form SetField leaves it.
                Me.Item(Me.dtIMP_072.AltreSoglieCPBColumn) = objVal
            End Set
        End Property
        
        ''' <summary>
        ''' Passes bolNegative straight through; it returns the same column as AltreSoglieCPB().
        ''' </summary>
        Public ReadOnly Property AltreSoglieCPB(ByVal bolNegative As Boolean) As Long
            Get
                Dim objVal As Object = Me.Item(Me.dtIMP_072.AltreSoglieCPBColumn)
                AltreSoglieCPB = Me.GetFieldlong(objVal, Me.dtIMP_072.AltreSoglieCPBColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(Me.dtIMP_072.AltreSoglieCPBColumn), objVal) Then Me.Item(Me.dtIMP_072.AltreSoglieCPBColumn) = objVal
            End Get
        End Property
        
        ''' <summary>
        ''' Same pattern as S100_c3, stored as a Long.
        ''' </summary>
        Public Property SogliaCPB() As Long
            Get
                ' SogliaCPB, AltreSoglieCPB and CP7_SogliaCPB each index their own column. Writing
                ' one of them does not update the others anywhere in this class.
                Dim objVal As Object = Me.Item(Me.dtIMP_072.SogliaCPBColumn)
                SogliaCPB = Me.GetFieldlong(objVal, Me.dtIMP_072.SogliaCPBColumn.ColumnName, False)
                If Not Object.Equals(Me.Item(Me.dtIMP_072.SogliaCPBColumn), objVal) Then Me.Item(Me.dtIMP_072.SogliaCPBColumn) = objVal
            End Get
            Set
                Dim objVal As Object = Me.Item(Me.dtIMP_072.SogliaCPBColumn)
                Me.SetField(objVal, Value, Me.dtIMP_072.SogliaCPBColumn.ColumnName)
                Me.Item(Me.dtIMP_072.SogliaCPBColumn) = objVal
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic resolves any call with an argument to this read-only form. An assignment
        ''' such as SogliaCPB(True) = 5 does not compile, and writes must use SogliaCPB() with no
        ''' argument.
        ''' </summary>
        Public ReadOnly Property SogliaCPB(ByVal bolNegative As Boolean) As Long
            Get
                Dim objVal As Object = Me.Item(Me.dtIMP_072.SogliaCPBColumn)
                SogliaCPB = Me.GetFieldlong(objVal, Me.dtIMP_072.SogliaCPBColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(Me.dtIMP_072.SogliaCPBColumn), objVal) Then Me.Item(Me.dtIMP_072.SogliaCPBColumn) = objVal
            End Get
        End Property
        
        ''' <summary>
        ''' Unlike CP11_Decadenza and CP_TassReddConc, this setter has no allowed-value check. Any
        ''' Short is stored.
        ''' </summary>
        Public Property SogliaCPBCombo() As Short
            Get
                ' SogliaCPBCombo is a Short column held apart from the Long SogliaCPB. Nothing
                ' here links the two, so changing one leaves the other as it was.
                Dim objVal As Object = Me.Item(Me.dtIMP_072.SogliaCPBComboColumn)
                SogliaCPBCombo = Me.GetFieldShort(objVal, Me.dtIMP_072.SogliaCPBComboColumn.ColumnName)
                If Not Object.Equals(Me.Item(Me.dtIMP_072.SogliaCPBComboColumn), objVal) Then Me.Item(Me.dtIMP_072.SogliaCPBComboColumn) = objVal
            End Get
            Set
                Dim objVal As Object = Me.Item(Me.dtIMP_072.SogliaCPBComboColumn)
                ' Any Short goes to SetField here, including values such as -1 or 99, with no
                ' message box of the kind shown by the checked code columns.
                Me.SetField(objVal, Value, Me.dtIMP_072.SogliaCPBComboColumn.ColumnName)
                Me.Item(Me.dtIMP_072.SogliaCPBComboColumn) = objVal
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal amount read through GetFieldDec. The parameterless getter is the same as passing
        ''' False.
        ''' </summary>
        Public Property EccIndedCorrNonRip() As Decimal
            Get
                Dim objVal As Object = Me.Item(Me.dtIMP_072.EccIndedCorrNonRipColumn)
                EccIndedCorrNonRip = Me.GetFieldDec(objVal, Me.dtIMP_072.EccIndedCorrNonRipColumn.ColumnName, False)
                ' For Decimal cells Object.Equals compares by value, and Decimal equality ignores
                ' trailing zeros. A boxed 1.50D equals a boxed 1.5D, so a helper that only changes
                ' scale causes no write.
                If Not Object.Equals(Me.Item(Me.dtIMP_072.EccIndedCorrNonRipColumn), objVal) Then Me.Item(Me.dtIMP_072.EccIndedCorrNonRipColumn) = objVal
            End Get
            Set
                Dim objVal As Object = Me.Item(Me.dtIMP_072.EccIndedCorrNonRipColumn)
                Me.SetField(objVal, Value, Me.dtIMP_072.EccIndedCorrNonRipColumn.ColumnName)
                ' The Decimal Value is passed on as it is. Any rounding or scale it ends up with
                ' in the cell comes from SetField or the DataColumn, not from this property.
                Me.Item(Me.dtIMP_072.EccIndedCorrNonRipColumn) = objVal
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only variant. The flag only changes what GetFieldDec returns; the stored value
        ''' stays the same.
        ''' </summary>
        Public ReadOnly Property EccIndedCorrNonRip(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objVal As Object = Me.Item(Me.dtIMP_072.EccIndedCorrNonRipColumn)
                EccIndedCorrNonRip = Me.GetFieldDec(objVal, Me.dtIMP_072.EccIndedCorrNonRipColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(Me.dtIMP_072.EccIndedCorrNonRipColumn), objVal) Then Me.Item(Me.dtIMP_072.EccIndedCorrNonRipColumn) = objVal
            End Get
        End Property
        
        ''' <summary>
        ''' F121NonRip repeats the EccIndedCorrNonRip arrangement on its own column: a Decimal
        ''' getter passing False, an unchecked setter, and a read-only overload that takes the flag.
        ''' </summary>
        Public Property F121NonRip() As Decimal
            Get
                Dim objVal As Object = Me.Item(Me.dtIMP_072.F121NonRipColumn)
                F121NonRip = Me.GetFieldDec(objVal, Me.dtIMP_072.F121NonRipColumn.ColumnName, False)
                If Not Object.Equals(Me.Item(Me.dtIMP_072.F121NonRipColumn), objVal) Then Me.Item(Me.dtIMP_072.F121NonRipColumn) = objVal
            End Get
            Set
                Dim objVal As Object = Me.Item(Me.dtIMP_072.F121NonRipColumn)
                Me.SetField(objVal, Value, Me.dtIMP_072.F121NonRipColumn.ColumnName)
                Me.Item(Me.dtIMP_072.F121NonRipColumn) = objVal
            End Set
        End Property
        
        ''' <summary>
        ''' As with each flag overload shown in this class, this one cannot be assigned. Values go
        ''' in through F121NonRip() with no argument.
        ''' </summary>
        Public ReadOnly Property F121NonRip(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objVal As Object = Me.Item(Me.dtIMP_072.F121NonRipColumn)
                F121NonRip = Me.GetFieldDec(objVal, Me.dtIMP_072.F121NonRipColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(Me.dtIMP_072.F121NonRipColumn), objVal) Then Me.Item(Me.dtIMP_072.F121NonRipColumn) = objVal
            End Get
        End Property
        
        ''' <summary>
        ''' No allowed-value check; any Short is written to the column.
        ''' </summary>
        Public Property FlagCod98() As Short
            Get
                Dim objVal As Object = Me.Item(Me.dtIMP_072.FlagCod98Column)
                ' The write-back after this call stores any replacement GetFieldShort makes to
                ' objVal. The first read of an empty FlagCod98 cell can therefore fill it.
                FlagCod98 = Me.GetFieldShort(objVal, Me.dtIMP_072.FlagCod98Column.ColumnName)
                If Not Object.Equals(Me.Item(Me.dtIMP_072.FlagCod98Column), objVal) Then Me.Item(Me.dtIMP_072.FlagCod98Column) = objVal
            End Get
            Set
                Dim objVal As Object = Me.Item(Me.dtIMP_072.FlagCod98Column)
                ' Any Short, for example 7 or -3, is handed to SetField unchanged, and no
                ' allowed-value list is consulted for this column.
                Me.SetField(objVal, Value, Me.dtIMP_072.FlagCod98Column.ColumnName)
                Me.Item(Me.dtIMP_072.FlagCod98Column) = objVal
            End Set
        End Property
        
        ''' <summary>
        ''' The TotRett amounts below are Long columns, unlike the Decimal amounts further down.
        ''' Values assigned to them must fit a Long.
        ''' </summary>
        Public Property TotRettPlusv() As Long
            Get
                ' Each of the five TotRett amounts maps to its own column. Nothing here keeps them
                ' in step with the CP6 columns of similar names elsewhere in this class.
                Dim objVal As Object = Me.Item(Me.dtIMP_072.TotRettPlusvColumn)
                TotRettPlusv = Me.GetFieldlong(objVal, Me.dtIMP_072.TotRettPlusvColumn.ColumnName, False)
                If Not Object.Equals(Me.Item(Me.dtIMP_072.TotRettPlusvColumn), objVal) Then Me.Item(Me.dtIMP_072.TotRettPlusvColumn) = objVal
            End Get
            Set
                Dim objVal As Object = Me.Item(Me.dtIMP_072.TotRettPlusvColumn)
                ' The Long Value goes to SetField as it is. A value that fails SetField or the
                ' column's own type checks surfaces there, not in this property.
                Me.SetField(objVal, Value, Me.dtIMP_072.TotRettPlusvColumn.ColumnName)
                Me.Item(Me.dtIMP_072.TotRettPlusvColumn) = objVal
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards bolNegative to GetFieldlong. The parameterless form passes False.
        ''' </summary>
        Public ReadOnly Property TotRettPlusv(ByVal bolNegative As Boolean) As Long
            Get
                Dim objVal As Object = Me.Item(Me.dtIMP_072.TotRettPlusvColumn)
                TotRettPlusv = Me.GetFieldlong(objVal, Me.dtIMP_072.TotRettPlusvColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(Me.dtIMP_072.TotRettPlusvColumn), objVal) Then Me.Item(Me.dtIMP_072.TotRettPlusvColumn) = objVal
            End Get
        End Property
        
        ''' <summary>
        ''' Same read and write shape as TotRettPlusv, on TotRettSopravvAttColumn. The column object
        ''' supplies both the index and the name, so a slip in either would read one column and
        ''' report another.
        ''' </summary>
        Public Property TotRettSopravvAtt() As Long
            Get
                Dim objVal As Object = Me.Item(Me.dtIMP_072.TotRettSopravvAttColumn)
                TotRettSopravvAtt = Me.GetFieldlong(objVal, Me.dtIMP_072.TotRettSopravvAttColumn.ColumnName, False)
                If Not Object.Equals(Me.Item(Me.dtIMP_072.TotRettSopravvAttColumn), objVal) Then Me.Item(Me.dtIMP_072.TotRettSopravvAttColumn) = objVal
            End Get
            Set
                Dim objVal As Object = Me.Item(Me.dtIMP_072.TotRettSopravvAttColumn)
                Me.SetField(objVal, Value, Me.dtIMP_072.TotRettSopravvAttColumn.ColumnName)
                Me.Item(Me.dtIMP_072.TotRettSopravvAttColumn) = objVal
            End Set
        End Property
        
        Public ReadOnly Property TotRettSopravvAtt(ByVal bolNegative As Boolean) As Long
            Get
                Dim objVal As Object = Me.Item(Me.dtIMP_072.TotRettSopravvAttColumn)
                TotRettSopravvAtt = Me.GetFieldlong(objVal, Me.dtIMP_072.TotRettSopravvAttColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(Me.dtIMP_072.TotRettSopravvAttColumn), objVal) Then Me.Item(Me.dtIMP_072.TotRettSopravvAttColumn) = objVal
            End Get
        End Property
        
        ''' <summary>
        ''' TotRettMinusv, and TotRettSopravvPass after it, repeat the pattern with no sign check. A
        ''' negative amount in either is passed to SetField as given.
        ''' </summary>
        Public Property TotRettMinusv() As Long
            Get
                Dim objVal As Object = Me.Item(Me.dtIMP_072.TotRettMinusvColumn)
                TotRettMinusv = Me.GetFieldlong(objVal, Me.dtIMP_072.TotRettMinusvColumn.ColumnName, False)
                If Not Object.Equals(Me.Item(Me.dtIMP_072.TotRettMinusvColumn), objVal) Then Me.Item(Me.dtIMP_072.TotRettMinusvColumn) = objVal
            End Get
            Set
                Dim objVal As Object = Me.Item(Me.dtIMP_072.TotRettMinusvColumn)
                Me.SetField(objVal, Value, Me.dtIMP_072.TotRettMinusvColumn.ColumnName)
                Me.Item(Me.dtIMP_072.TotRettMinusvColumn) = objVal
            End Set
        End Property
        
        Public ReadOnly Property TotRettMinusv(ByVal bolNegative As Boolean) As Long
            Get
                Dim objVal As Object = Me.Item(Me.dtIMP_072.TotRettMinusvColumn)
                TotRettMinusv = Me.GetFieldlong(objVal, Me.dtIMP_072.TotRettMinusvColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(Me.dtIMP_072.TotRettMinusvColumn), objVal) Then Me.Item(Me.dtIMP_072.TotRettMinusvColumn) = objVal
            End Get
        End Property
        
        Public Property TotRettSopravvPass() As Long
            Get
                Dim objVal As Object = Me.Item(Me.dtIMP_072.TotRettSopravvPassColumn)
                TotRettSopravvPass = Me.GetFieldlong(objVal, Me.dtIMP_072.TotRettSopravvPassColumn.ColumnName, False)
                If Not Object.Equals(Me.Item(Me.dtIMP_072.TotRettSopravvPassColumn), objVal) Then Me.Item(Me.dtIMP_072.TotRettSopravvPassColumn) = objVal
            End Get
            Set
                Dim objVal As Object = Me.Item(Me.dtIMP_072.TotRettSopravvPassColumn)
                Me.SetField(objVal, Value, Me.dtIMP_072.TotRettSopravvPassColumn.ColumnName)
                Me.Item(Me.dtIMP_072.TotRettSopravvPassColumn) = objVal
            End Set
        End Property
        
        Public ReadOnly Property TotRettSopravvPass(ByVal bolNegative As Boolean) As Long
            Get
                Dim objVal As Object = Me.Item(Me.dtIMP_072.TotRettSopravvPassColumn)
                TotRettSopravvPass = Me.GetFieldlong(objVal, Me.dtIMP_072.TotRettSopravvPassColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(Me.dtIMP_072.TotRettSopravvPassColumn), objVal) Then Me.Item(Me.dtIMP_072.TotRettSopravvPassColumn) = objVal
            End Get
        End Property
        
        ''' <summary>
        ''' TotRettPerdCred is the last Long amount in this part. The amounts after it are Decimal
        ''' columns read through GetFieldDec.
        ''' </summary>
        Public Property TotRettPerdCred() As Long
            Get
                Dim objVal As Object = Me.Item(Me.dtIMP_072.TotRettPerdCredColumn)
                TotRettPerdCred = Me.GetFieldlong(objVal, Me.dtIMP_072.TotRettPerdCredColumn.ColumnName, False)
                If Not Object.Equals(Me.Item(Me.dtIMP_072.TotRettPerdCredColumn), objVal) Then Me.Item(Me.dtIMP_072.TotRettPerdCredColumn) = objVal
            End Get
            Set
                Dim objVal As Object = Me.Item(Me.dtIMP_072.TotRettPerdCredColumn)
                Me.SetField(objVal, Value, Me.dtIMP_072.TotRettPerdCredColumn.ColumnName)
                Me.Item(Me.dtIMP_072.TotRettPerdCredColumn) = objVal
            End Set
        End Property
        
        Public ReadOnly Property TotRettPerdCred(ByVal bolNegative As Boolean) As Long
            Get
                Dim objVal As Object = Me.Item(Me.dtIMP_072.TotRettPerdCredColumn)
                TotRettPerdCred = Me.GetFieldlong(objVal, Me.dtIMP_072.TotRettPerdCredColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(Me.dtIMP_072.TotRettPerdCredColumn), objVal) Then Me.Item(Me.dtIMP_072.TotRettPerdCredColumn) = objVal
            End Get
        End Property
        
        ''' <summary>
        ''' Decimal amount with the same read, helper, write-back pattern as EccIndedCorrNonRip.
        ''' </summary>
        Public Property DaRV69A() As Decimal
            Get
                Dim objVal As Object = Me.Item(Me.dtIMP_072.DaRV69AColumn)
                DaRV69A = Me.GetFieldDec(objVal, Me.dtIMP_072.DaRV69AColumn.ColumnName, False)
                If Not Object.Equals(Me.Item(Me.dtIMP_072.DaRV69AColumn), objVal) Then Me.Item(Me.dtIMP_072.DaRV69AColumn) = objVal
            End Get
            Set
                Dim objVal As Object = Me.Item(Me.dtIMP_072.DaRV69AColumn)
                Me.SetField(objVal, Value, Me.dtIMP_072.DaRV69AColumn.ColumnName)
                Me.Item(Me.dtIMP_072.DaRV69AColumn) = objVal
            End Set
        End Property
        
        Public ReadOnly Property DaRV69A(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objVal As Object = Me.Item(Me.dtIMP_072.DaRV69AColumn)
                DaRV69A = Me.GetFieldDec(objVal, Me.dtIMP_072.DaRV69AColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(Me.dtIMP_072.DaRV69AColumn), objVal) Then Me.Item(Me.dtIMP_072.DaRV69AColumn) = objVal
            End Get
        End Property
        
        ''' <summary>
        ''' Totc3 is a Decimal column distinct from the Long S100_c3. Neither property computes its
        ''' value from the other; each only reads and writes its own cell.
        ''' </summary>
        Public Property Totc3() As Decimal
            Get
                Dim objVal As Object = Me.Item(Me.dtIMP_072.Totc3Column)
                Totc3 = Me.GetFieldDec(objVal, Me.dtIMP_072.Totc3Column.ColumnName, False)
                If Not Object.Equals(Me.Item(Me.dtIMP_072.Totc3Column), objVal) Then Me.Item(Me.dtIMP_072.Totc3Column) = objVal
            End Get
            Set
                Dim objVal As Object = Me.Item(Me.dtIMP_072.Totc3Column)
                Me.SetField(objVal, Value, Me.dtIMP_072.Totc3Column.ColumnName)
                Me.Item(Me.dtIMP_072.Totc3Column) = objVal
            End Set
        End Property
        
        Public ReadOnly Property Totc3(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objVal As Object = Me.Item(Me.dtIMP_072.Totc3Column)
                Totc3 = Me.GetFieldDec(objVal, Me.dtIMP_072.Totc3Column.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(Me.dtIMP_072.Totc3Column), objVal) Then Me.Item(Me.dtIMP_072.Totc3Column) = objVal
            End Get
        End Property
        
        ''' <summary>
        ''' This column keeps the usual accessor pair, including the bolNegative overload.
        ''' </summary>
        Public Property Filler15() As Decimal
            Get
                Dim objVal As Object = Me.Item(Me.dtIMP_072.Filler15Column)
                ' This column goes through GetFieldDec and the conditional write-back like any
                ' other amount, so reading it can also assign the cell.
                Filler15 = Me.GetFieldDec(objVal, Me.dtIMP_072.Filler15Column.ColumnName, False)
                If Not Object.Equals(Me.Item(Me.dtIMP_072.Filler15Column), objVal) Then Me.Item(Me.dtIMP_072.Filler15Column) = objVal
            End Get
            Set
                Dim objVal As Object = Me.Item(Me.dtIMP_072.Filler15Column)
                Me.SetField(objVal, Value, Me.dtIMP_072.Filler15Column.ColumnName)
                Me.Item(Me.dtIMP_072.Filler15Column) = objVal
            End Set
        End Property
        
        Public ReadOnly Property Filler15(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objVal As Object = Me.Item(Me.dtIMP_072.Filler15Column)
                Filler15 = Me.GetFieldDec(objVal, Me.dtIMP_072.Filler15Column.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(Me.dtIMP_072.Filler15Column), objVal) Then Me.Item(Me.dtIMP_072.Filler15Column) = objVal
            End Get
        End Property
        
        ''' <summary>
        ''' CP_ReddConc is a Decimal column, while CP7_ReddConc elsewhere in this class is a Long
        ''' column. They are separate cells, so setting one leaves the other unchanged.
        ''' </summary>
        Public Property CP_ReddConc() As Decimal
            Get
                Dim objVal As Object = Me.Item(Me.dtIMP_072.CP_ReddConcColumn)
                CP_ReddConc = Me.GetFieldDec(objVal, Me.dtIMP_072.CP_ReddConcColumn.ColumnName, False)
                If Not Object.Equals(Me.Item(Me.dtIMP_072.CP_ReddConcColumn), objVal) Then Me.Item(Me.dtIMP_072.CP_ReddConcColumn) = objVal
            End Get
            Set
                Dim objVal As Object = Me.Item(Me.dtIMP_072.CP_ReddConcColumn)
                Me.SetField(objVal, Value, Me.dtIMP_072.CP_ReddConcColumn.ColumnName)
                Me.Item(Me.dtIMP_072.CP_ReddConcColumn) = objVal
            End Set
        End Property
        
        Public ReadOnly Property CP_ReddConc(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objVal As Object = Me.Item(Me.dtIMP_072.CP_ReddConcColumn)
                CP_ReddConc = Me.GetFieldDec(objVal, Me.dtIMP_072.CP_ReddConcColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(Me.dtIMP_072.CP_ReddConcColumn), objVal) Then Me.Item(Me.dtIMP_072.CP_ReddConcColumn) = objVal
            End Get
        End Property
        
        ''' <summary>
        ''' The property does not derive CP_ReddAnteRett from CP_ReddConc or any other column. Each
        ''' value is whatever was last stored in its own cell.
        ''' </summary>
        Public Property CP_ReddAnteRett() As Decimal
            Get
                Dim objVal As Object = Me.Item(Me.dtIMP_072.CP_ReddAnteRettColumn)
                CP_ReddAnteRett = Me.GetFieldDec(objVal, Me.dtIMP_072.CP_ReddAnteRettColumn.ColumnName, False)
                If Not Object.Equals(Me.Item(Me.dtIMP_072.CP_ReddAnteRettColumn), objVal) Then Me.Item(Me.dtIMP_072.CP_ReddAnteRettColumn) = objVal
            End Get
            Set
                Dim objVal As Object = Me.Item(Me.dtIMP_072.CP_ReddAnteRettColumn)
                Me.SetField(objVal, Value, Me.dtIMP_072.CP_ReddAnteRettColumn.ColumnName)
                Me.Item(Me.dtIMP_072.CP_ReddAnteRettColumn) = objVal
            End Set
        End Property
        
        Public ReadOnly Property CP_ReddAnteRett(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objVal As Object = Me.Item(Me.dtIMP_072.CP_ReddAnteRettColumn)
                CP_ReddAnteRett = Me.GetFieldDec(objVal, Me.dtIMP_072.CP_ReddAnteRettColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(Me.dtIMP_072.CP_ReddAnteRettColumn), objVal) Then Me.Item(Me.dtIMP_072.CP_ReddAnteRettColumn) = objVal
            End Get
        End Property
        
        ''' <summary>
        ''' Short code column. Unlike its getter, the setter accepts only 0, 1 or 2.
        ''' </summary>
        Public Property CP_TassReddConc() As Short
            Get
                Dim objVal As Object = Me.Item(Me.dtIMP_072.CP_TassReddConcColumn)
                CP_TassReddConc = Me.GetFieldShort(objVal, Me.dtIMP_072.CP_TassReddConcColumn.ColumnName)
                ' This write-back sits outside the setter's 0|1|2 check. If GetFieldShort changes
                ' objVal, the new value is stored whatever it is, without the message box.
                If Not Object.Equals(Me.Item(Me.dtIMP_072.CP_TassReddConcColumn), objVal) Then Me.Item(Me.dtIMP_072.CP_TassReddConcColumn) = objVal
            End Get
            Set
                ' Same substring check as CP11_Decadenza. For a Short, only "0", "1" or "2" can
                ' match.
                If Not "0|1|2".Contains(Value.ToString) Then
                    ' A rejected value leaves the column as it was and raises no exception.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CP_TassReddConc della tabella IMP_072", Value.ToString))
                Else
                    ' Past the check, the write path is the same read, SetField and write-back
                    ' sequence as the unchecked columns. For example, Value 2 reaches this point,
                    ' while 3 or 12 never do.
                    Dim objVal As Object = Me.Item(Me.dtIMP_072.CP_TassReddConcColumn)
                    Me.SetField(objVal, Value, Me.dtIMP_072.CP_TassReddConcColumn.ColumnName)
                    Me.Item(Me.dtIMP_072.CP_TassReddConcColumn) = objVal
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The string "IMP_072IMP_280" must match the relation name defined in the dataset. A
        ''' renamed relation compiles but fails only when this runs. A row with no child rows gets
        ''' an empty array.
        ''' </summary>
        Public Function GetIMP_280Rows() As _IMP_280Row()
            ' GetChildRows is declared to return DataRow(). The CType succeeds only when the array
            ' actually created has _IMP_280Row, or a type derived from it, as its element type;
            ' otherwise it throws InvalidCastException.
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("IMP_072IMP_280")),_IMP_280Row())
        End Function
        
        ''' <summary>
        ''' The string "IMP_001IMP_072" names the relation to the header row and must match the
        ''' dataset definition. The getter returns Nothing when the row has no matching parent.
        ''' </summary>
        Public Property _IMP_001RowParent() As _IMP_001Row
            Get
                ' CType turns a Nothing result into Nothing and passes a row of type _IMP_001Row
                ' through unchanged. A parent row of any other type makes the cast throw
                ' InvalidCastException.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("IMP_001IMP_072")),_IMP_001Row)
            End Get
            Set
                ' Assigning a parent goes through the relation, so the parent row must belong to
                ' the relation's parent table.
                Me.SetParentRow(value, Me.Table.ParentRelations("IMP_001IMP_072"))
            End Set
        End Property
    End Class
    
End Class
