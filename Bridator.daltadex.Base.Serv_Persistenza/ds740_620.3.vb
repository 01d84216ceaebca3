Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_620
    Inherits DataSetBase

    Partial Public Class _740_620Row
        Inherits DataRowBase

        ''' <summary>
        ''' Amounts are held as Long, so they carry no fractional part, and any rounding has to
        ''' happen before assignment.
        ''' </summary>
        Public Property C4_SommeTassazOrd() As Long
            Get
                ' The getter reads the current cell through the row's column indexer and passes
                ' it, with the column name, to GetFieldlong, fixing bolNegative at False. How a
                ' null or DBNull cell becomes a Long is decided inside GetFieldlong. If the row
                ' has been deleted, the indexer throws DeletedRowInaccessibleException before
                ' GetFieldlong is reached.
                Return GetFieldlong(Me(dt740_620.C4_SommeTassazOrdColumn), dt740_620.C4_SommeTassazOrdColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter first reads the cell's current value through the same indexer, then
                ' gives it to SetField along with the new value and the column name. A deleted row
                ' therefore fails here as well. This line names no other column, so writing this
                ' amount leaves every other amount in the row as it was.
                SetField(Me(dt740_620.C4_SommeTassazOrdColumn), value, dt740_620.C4_SommeTassazOrdColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This read-only overload reads the same column as the parameterless C4_SommeTassazOrd. It
        ''' differs only by forwarding bolNegative to GetFieldlong, whereas the parameterless getter
        ''' always passes False. Writes go only through the parameterless property. Every Long field
        ''' below repeats this pair.
        ''' </summary>
        Public ReadOnly Property C4_SommeTassazOrd(ByVal bolNegative As Boolean) As Long
            Get
                ' The argument list picks this overload, so row.C4_SommeTassazOrd(True) comes
                ' here. Because it is ReadOnly, a statement such as row.C4_SommeTassazOrd(True) =
                ' 5 does not compile, which keeps every write on the parameterless setter.
                Return GetFieldlong(Me(dt740_620.C4_SommeTassazOrdColumn), dt740_620.C4_SommeTassazOrdColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C4_SommeImpostaSost() As Long
            Get
                ' Both getters for this column hand GetFieldlong the same cell and column name, so
                ' C4_SommeImpostaSost(False) returns exactly what this getter returns.
                Return GetFieldlong(Me(dt740_620.C4_SommeImpostaSostColumn), dt740_620.C4_SommeImpostaSostColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Under Option Strict Off, a Double or Decimal assigned here is converted to Long
                ' before the setter runs, rounding half to even, so 2.5 is stored as 2 and 3.5 as
                ' 4. Callers that need another rounding must convert first.
                SetField(Me(dt740_620.C4_SommeImpostaSostColumn), value, dt740_620.C4_SommeImpostaSostColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C4_SommeImpostaSost(ByVal bolNegative As Boolean) As Long
            Get
                ' Passing True here is the only way to read this column with bolNegative set,
                ' because the parameterless getter never forwards it.
                Return GetFieldlong(Me(dt740_620.C4_SommeImpostaSostColumn), dt740_620.C4_SommeImpostaSostColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C4_Debito() As Long
            Get
                ' C4_Debito and C4_Eccedenza are separate columns that are read independently.
                ' Neither getter compares or combines them, so a row can hold a value in both at
                ' once.
                Return GetFieldlong(Me(dt740_620.C4_DebitoColumn), dt740_620.C4_DebitoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writing C4_Debito does not clear or adjust C4_Eccedenza, and the setter below
                ' does not touch C4_Debito either. Nothing here keeps the two in step.
                SetField(Me(dt740_620.C4_DebitoColumn), value, dt740_620.C4_DebitoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C4_Debito(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_620.C4_DebitoColumn), dt740_620.C4_DebitoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C4_Eccedenza() As Long
            Get
                Return GetFieldlong(Me(dt740_620.C4_EccedenzaColumn), dt740_620.C4_EccedenzaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_620.C4_EccedenzaColumn), value, dt740_620.C4_EccedenzaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C4_Eccedenza(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_620.C4_EccedenzaColumn), dt740_620.C4_EccedenzaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C4_TotTassazOrd() As Long
            Get
                ' C4_TotTassazOrd is a stored column, not computed from C4_SommeTassazOrd or any
                ' other field. The getter returns only what was last written here or loaded into
                ' the row.
                Return GetFieldlong(Me(dt740_620.C4_TotTassazOrdColumn), dt740_620.C4_TotTassazOrdColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Changing any amount above leaves this value as it was. It changes only when it
                ' is assigned here or the row is reloaded.
                SetField(Me(dt740_620.C4_TotTassazOrdColumn), value, dt740_620.C4_TotTassazOrdColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C4_TotTassazOrd(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_620.C4_TotTassazOrdColumn), dt740_620.C4_TotTassazOrdColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C4_TotImpostaSost() As Long
            Get
                ' C4_TotImpostaSost also holds its own stored value, and reading it never sums
                ' C4_SommeImpostaSost or C4_SomImpSost.
                Return GetFieldlong(Me(dt740_620.C4_TotImpostaSostColumn), dt740_620.C4_TotImpostaSostColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_620.C4_TotImpostaSostColumn), value, dt740_620.C4_TotImpostaSostColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C4_TotImpostaSost(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_620.C4_TotImpostaSostColumn), dt740_620.C4_TotImpostaSostColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C4_TotRitenute() As Long
            Get
                Return GetFieldlong(Me(dt740_620.C4_TotRitenuteColumn), dt740_620.C4_TotRitenuteColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_620.C4_TotRitenuteColumn), value, dt740_620.C4_TotRitenuteColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C4_TotRitenute(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_620.C4_TotRitenuteColumn), dt740_620.C4_TotRitenuteColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C4_SomImpSost() As Long
            Get
                ' C4_SomImpSost and C4_SommeImpostaSost are distinct columns with separate
                ' accessors, so a value written to one is not visible through the other.
                Return GetFieldlong(Me(dt740_620.C4_SomImpSostColumn), dt740_620.C4_SomImpSostColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_620.C4_SomImpSostColumn), value, dt740_620.C4_SomImpSostColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C4_SomImpSost(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_620.C4_SomImpSostColumn), dt740_620.C4_SomImpSostColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C4_TotBenefitCod1() As Long
            Get
                Return GetFieldlong(Me(dt740_620.C4_TotBenefitCod1Column), dt740_620.C4_TotBenefitCod1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The Cod1 and Cod2 amounts, total and ordinary, are four independent columns, and
                ' setting C4_TotBenefitCod1 changes only its own cell.
                SetField(Me(dt740_620.C4_TotBenefitCod1Column), value, dt740_620.C4_TotBenefitCod1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C4_TotBenefitCod1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_620.C4_TotBenefitCod1Column), dt740_620.C4_TotBenefitCod1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C4_TotBenefitCod2() As Long
            Get
                Return GetFieldlong(Me(dt740_620.C4_TotBenefitCod2Column), dt740_620.C4_TotBenefitCod2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_620.C4_TotBenefitCod2Column), value, dt740_620.C4_TotBenefitCod2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C4_TotBenefitCod2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_620.C4_TotBenefitCod2Column), dt740_620.C4_TotBenefitCod2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C4_BenefitOrdCod1() As Long
            Get
                Return GetFieldlong(Me(dt740_620.C4_BenefitOrdCod1Column), dt740_620.C4_BenefitOrdCod1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_620.C4_BenefitOrdCod1Column), value, dt740_620.C4_BenefitOrdCod1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C4_BenefitOrdCod1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_620.C4_BenefitOrdCod1Column), dt740_620.C4_BenefitOrdCod1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C4_BenefitOrdCod2() As Long
            Get
                Return GetFieldlong(Me(dt740_620.C4_BenefitOrdCod2Column), dt740_620.C4_BenefitOrdCod2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_620.C4_BenefitOrdCod2Column), value, dt740_620.C4_BenefitOrdCod2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C4_BenefitOrdCod2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_620.C4_BenefitOrdCod2Column), dt740_620.C4_BenefitOrdCod2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C4_TotPremio() As Long
            Get
                Return GetFieldlong(Me(dt740_620.C4_TotPremioColumn), dt740_620.C4_TotPremioColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_620.C4_TotPremioColumn), value, dt740_620.C4_TotPremioColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C4_TotPremio(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_620.C4_TotPremioColumn), dt740_620.C4_TotPremioColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short fields have no bolNegative overload and, apart from the three coded ones, no value
        ''' check. A caller assigning an Integer or Long outside -32768..32767 gets an
        ''' OverflowException from the conversion to Short before this setter runs.
        ''' </summary>
        Public Property NumInsUltRighiC4() As Short
            Get
                ' GetFieldShort receives only the cell and the column name, so this field has a
                ' single read form and no bolNegative option to pass.
                Return GetFieldShort(Me(dt740_620.NumInsUltRighiC4Column), dt740_620.NumInsUltRighiC4Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Any Short is stored, including zero and negatives, and no other column is
                ' consulted.
                SetField(Me(dt740_620.NumInsUltRighiC4Column), value, dt740_620.NumInsUltRighiC4Column.ColumnName)
            End Set
        End Property

        Public Property R4_CodPen() As Short
            Get
                ' The getter applies no list. A value loaded into the row from elsewhere, such as
                ' 5, is returned as it is, because the allowed codes are checked only on
                ' assignment through the setter below.
                Return GetFieldShort(Me(dt740_620.R4_CodPenColumn), dt740_620.R4_CodPenColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Accepted codes are 0, 1, 2, 3, 4, 7, 8 and 9, so 5 and 6 are refused. The check
                ' is a substring search on the pipe-separated list, which makes it exact only
                ' while every code is a single digit. A negative value such as -1 or a two-digit
                ' value such as 12 is never found. Adding a two-digit code to the list would also
                ' admit each of its digits on its own.
                If Not ("0|1|2|3|4|7|8|9".Contains(value.ToString)) Then
                    ' A refused value shows a modal message and the setter then returns normally.
                    ' The column keeps its previous value, and the caller gets no exception, so
                    ' the assignment cannot be assumed to have taken effect.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R4_CodPen della tabella 740_620", value.ToString))
                Else
                    ' This line is reached only when the value's text was found in the list. For
                    ' 7, "7" occurs in the string, so 7 is stored. For 5, the Contains test fails
                    ' and this line is skipped.
                    SetField(Me(dt740_620.R4_CodPenColumn), value, dt740_620.R4_CodPenColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property R4_TfrAssente() As Short
            Get
                ' Like R4_CodPen, this getter returns the stored cell without checking it against
                ' the 0, 1, 2 list.
                Return GetFieldShort(Me(dt740_620.R4_TfrAssenteColumn), dt740_620.R4_TfrAssenteColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Accepted codes are 0, 1 and 2. Any other value, including a negative one, takes
                ' the message branch and leaves the column unchanged.
                If Not ("0|1|2".Contains(value.ToString)) Then
                    ' The message shows the refused number through value.ToString, so assigning 3
                    ' displays 3 in the text. The dialog must be closed before the assignment
                    ' statement completes.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R4_TfrAssente della tabella 740_620", value.ToString))
                Else
                    ' For 2, the text "2" is found in "0|1|2", so the value reaches SetField. 0
                    ' and 1 pass the same way.
                    SetField(Me(dt740_620.R4_TfrAssenteColumn), value, dt740_620.R4_TfrAssenteColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is the only text field, and it is stored as given. Unlike the coded Short fields
        ''' around it, it has no allowed-value check.
        ''' </summary>
        Public Property R4_AzzGG() As String
            Get
                ' The text comes back through GetFieldString, which alone decides what a null cell
                ' returns. No other column is read.
                Return GetFieldString(Me(dt740_620.R4_AzzGGColumn), dt740_620.R4_AzzGGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Any string, Nothing included, goes to SetField with no length or format check in
                ' this setter.
                SetField(Me(dt740_620.R4_AzzGGColumn), value, dt740_620.R4_AzzGGColumn.ColumnName)
            End Set
        End Property

        Public Property R4_GGTot() As Short
            Get
                Return GetFieldShort(Me(dt740_620.R4_GGTotColumn), dt740_620.R4_GGTotColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' A negative or very large count still reaches SetField, and neither R4_AzzGG nor
                ' any other column is read first.
                SetField(Me(dt740_620.R4_GGTotColumn), value, dt740_620.R4_GGTotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' R4 amounts follow the same Long pattern as the C4 fields, with the plain getter fixed at
        ''' bolNegative False.
        ''' </summary>
        Public Property R4_Redd() As Long
            Get
                Return GetFieldlong(Me(dt740_620.R4_ReddColumn), dt740_620.R4_ReddColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' R4_Redd is written on its own. R4_Riten, R4_RITA and R4_AddReg below are
                ' separate columns, and none of them is derived from it here.
                SetField(Me(dt740_620.R4_ReddColumn), value, dt740_620.R4_ReddColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R4_Redd(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_620.R4_ReddColumn), dt740_620.R4_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R4_ReddEsteri() As Short
            Get
                Return GetFieldShort(Me(dt740_620.R4_ReddEsteriColumn), dt740_620.R4_ReddEsteriColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Accepted codes are 0, 1, 2, 3, 5 and 6, so 4 is refused even though R4_CodPen
                ' accepts it. The same single-digit substring rule as R4_CodPen applies here.
                If Not ("0|1|2|3|5|6".Contains(value.ToString)) Then
                    ' For 4, the string "4" does not occur in "0|1|2|3|5|6", so this message is
                    ' shown and the column keeps its prior value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R4_ReddEsteri della tabella 740_620", value.ToString))
                Else
                    ' For 6 the text is found and the value is stored. For 10, "10" does not
                    ' appear in the list, so it is refused.
                    SetField(Me(dt740_620.R4_ReddEsteriColumn), value, dt740_620.R4_ReddEsteriColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property R4_Riten() As Long
            Get
                Return GetFieldlong(Me(dt740_620.R4_RitenColumn), dt740_620.R4_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' As with the other R4 amounts, the Long is stored whole, and this setter neither
                ' subtracts it from nor compares it with R4_Redd.
                SetField(Me(dt740_620.R4_RitenColumn), value, dt740_620.R4_RitenColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R4_Riten(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_620.R4_RitenColumn), dt740_620.R4_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R4_RITA() As Long
            Get
                Return GetFieldlong(Me(dt740_620.R4_RITAColumn), dt740_620.R4_RITAColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' This setter writes only the R4_RITA cell and leaves R4_Riten untouched, even
                ' though both live on the same row.
                SetField(Me(dt740_620.R4_RITAColumn), value, dt740_620.R4_RITAColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R4_RITA(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_620.R4_RITAColumn), dt740_620.R4_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R4_AddReg() As Long
            Get
                Return GetFieldlong(Me(dt740_620.R4_AddRegColumn), dt740_620.R4_AddRegColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_620.R4_AddRegColumn), value, dt740_620.R4_AddRegColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R4_AddReg(ByVal bolNegative As Boolean) As Long
            Get
                ' The bolNegative argument is forwarded unchanged, so R4_AddReg(True) and
                ' R4_AddReg(False) can differ only through what GetFieldlong does with that flag.
                Return GetFieldlong(Me(dt740_620.R4_AddRegColumn), dt740_620.R4_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property


    End Class

End Class
