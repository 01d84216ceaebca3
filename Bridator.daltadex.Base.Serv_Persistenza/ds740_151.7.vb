' Exposes typed properties over one row of the 740_151 table, each reading and writing a single
' column through helpers inherited from DataRowBase. Every getter hands the current cell from
' Me.Item, plus the column name, to a type-specific Get helper, and every setter hands the new
' value and name to SetField. Conversion and empty-cell handling therefore live in those helpers,
' and the column objects come from dt740_151. Several setters first check the value against a
' fixed list of allowed codes. On failure they show a message box and leave the column unchanged
' instead of raising an error.
Imports Bridator.Framework.Base.Serv_DefBase



Partial Public Class ds740_151
    Inherits DataSetBase


    Partial Public Class _740_151Row
        Inherits DataRowBase

        ''' <summary>
        ''' Text column read with GetFieldString. The setter stores the string as given, with no
        ''' check against a list of codes, unlike R5CCodice.
        ''' </summary>
        Public Property R5BBaseImp() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_151.R5BBaseImpColumn), Me.dt740_151.R5BBaseImpColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_151.R5BBaseImpColumn), value, Me.dt740_151.R5BBaseImpColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' As with the other Long amounts here, the optional bolNegative flag is forwarded to
        ''' GetFieldlong only when reading. The setter ignores it, so assigning R5BRedCPB(True) = x
        ''' stores exactly what R5BRedCPB = x stores.
        ''' </summary>
        Public Property R5BRedCPB(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_151.R5BRedCPBColumn), Me.dt740_151.R5BRedCPBColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_151.R5BRedCPBColumn), value, Me.dt740_151.R5BRedCPBColumn.ColumnName)
            End Set

        End Property

        Public Property R5BRedEffettivo(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_151.R5BRedEffettivoColumn), Me.dt740_151.R5BRedEffettivoColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_151.R5BRedEffettivoColumn), value, Me.dt740_151.R5BRedEffettivoColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Stored independently of R5BRedCPB and R5BRedEffettivo. No setter in this class derives
        ''' one of these amounts from the others.
        ''' </summary>
        Public Property R5BRedMisto(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_151.R5BRedMistoColumn), Me.dt740_151.R5BRedMistoColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_151.R5BRedMistoColumn), value, Me.dt740_151.R5BRedMistoColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Short code column read through GetFieldShort. Its setter is the first of several that
        ''' accept only the digits 0 to 8.
        ''' </summary>
        Public Property R5CCodiceReddito() As Short

            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_151.R5CCodiceRedditoColumn), Me.dt740_151.R5CCodiceRedditoColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The check is a substring test on the value's text. Because a Short's text never
                ' contains the separator, only the single digits 0 to 8 pass. For example, 5 gives
                ' "5" and is stored, while 9, 10 (text "10") and -1 (text "-1") are not found and
                ' are rejected.
                If Not "0|1|2|3|4|5|6|7|8".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R5CCodiceReddito della tabella 740_151", value.ToString))
                    ' Leaving here skips SetField, so a rejected value keeps the previous content
                    ' of the column. The caller gets no exception or return flag, and only the
                    ' modal message box signals the failure; reading the property back is the only
                    ' way for code to detect it.
                    Exit Property
                End If
                Me.SetField(Me.Item(Me.dt740_151.R5CCodiceRedditoColumn), value, Me.dt740_151.R5CCodiceRedditoColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Set independently of R5CCodiceReddito. No setter in this class checks the amount against
        ''' its code or the code against the amount.
        ''' </summary>
        Public Property R5CReddito(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_151.R5CRedditoColumn), Me.dt740_151.R5CRedditoColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_151.R5CRedditoColumn), value, Me.dt740_151.R5CRedditoColumn.ColumnName)
            End Set

        End Property

        Public Property R5CCodiceReddito_2() As Short

            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_151.R5CCodiceReddito_2Column), Me.dt740_151.R5CCodiceReddito_2Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Same digit rule as R5CCodiceReddito, with the column name in the message. Each
                ' numbered code setter holds its own copy of the allowed list, so changing the
                ' allowed codes means editing every copy.
                If Not "0|1|2|3|4|5|6|7|8".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R5CCodiceReddito_2 della tabella 740_151", value.ToString))
                    Exit Property
                End If
                Me.SetField(Me.Item(Me.dt740_151.R5CCodiceReddito_2Column), value, Me.dt740_151.R5CCodiceReddito_2Column.ColumnName)
            End Set

        End Property

        Public Property R5CReddito_2(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_151.R5CReddito_2Column), Me.dt740_151.R5CReddito_2Column.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_151.R5CReddito_2Column), value, Me.dt740_151.R5CReddito_2Column.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Third copy of the 0 to 8 code pattern. Only the column it reads and writes differs from
        ''' R5CCodiceReddito.
        ''' </summary>
        Public Property R5CCodiceReddito_3() As Short

            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_151.R5CCodiceReddito_3Column), Me.dt740_151.R5CCodiceReddito_3Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Same substring test. A value such as 12 fails because "12" does not occur in the
                ' list, whose digits are all separated by bars.
                If Not "0|1|2|3|4|5|6|7|8".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R5CCodiceReddito_3 della tabella 740_151", value.ToString))
                    Exit Property
                End If
                Me.SetField(Me.Item(Me.dt740_151.R5CCodiceReddito_3Column), value, Me.dt740_151.R5CCodiceReddito_3Column.ColumnName)
            End Set

        End Property

        Public Property R5CReddito_3(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_151.R5CReddito_3Column), Me.dt740_151.R5CReddito_3Column.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_151.R5CReddito_3Column), value, Me.dt740_151.R5CReddito_3Column.ColumnName)
            End Set

        End Property

        Public Property R5CCodiceReddito_4() As Short

            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_151.R5CCodiceReddito_4Column), Me.dt740_151.R5CCodiceReddito_4Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Fourth copy of the 0 to 8 check. A rejection here also leaves R5CReddito_4 and
                ' every other column untouched.
                If Not "0|1|2|3|4|5|6|7|8".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R5CCodiceReddito_4 della tabella 740_151", value.ToString))
                    Exit Property
                End If
                Me.SetField(Me.Item(Me.dt740_151.R5CCodiceReddito_4Column), value, Me.dt740_151.R5CCodiceReddito_4Column.ColumnName)
            End Set

        End Property

        Public Property R5CReddito_4(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_151.R5CReddito_4Column), Me.dt740_151.R5CReddito_4Column.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_151.R5CReddito_4Column), value, Me.dt740_151.R5CReddito_4Column.ColumnName)
            End Set

        End Property

        Public Property R5CCodiceReddito_5() As Short

            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_151.R5CCodiceReddito_5Column), Me.dt740_151.R5CCodiceReddito_5Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Fifth and last copy of the numbered code check. It behaves identically to the
                ' others.
                If Not "0|1|2|3|4|5|6|7|8".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R5CCodiceReddito_5 della tabella 740_151", value.ToString))
                    Exit Property
                End If
                Me.SetField(Me.Item(Me.dt740_151.R5CCodiceReddito_5Column), value, Me.dt740_151.R5CCodiceReddito_5Column.ColumnName)
            End Set

        End Property

        Public Property R5CReddito_5(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_151.R5CReddito_5Column), Me.dt740_151.R5CReddito_5Column.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_151.R5CReddito_5Column), value, Me.dt740_151.R5CReddito_5Column.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Stored as given. This class does not compute it from R5CReddito through R5CReddito_5, so
        ''' any total must be kept in step by the code that assigns it.
        ''' </summary>
        Public Property R5CRed(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_151.R5CRedColumn), Me.dt740_151.R5CRedColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_151.R5CRedColumn), value, Me.dt740_151.R5CRedColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Plain text stored without any format check. This class compares it neither with R5CPerAl
        ''' nor with any date.
        ''' </summary>
        Public Property R5CPerDal() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_151.R5CPerDalColumn), Me.dt740_151.R5CPerDalColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_151.R5CPerDalColumn), value, Me.dt740_151.R5CPerDalColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Also free text. Nothing here ensures it is not earlier than R5CPerDal.
        ''' </summary>
        Public Property R5CPerAl() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_151.R5CPerAlColumn), Me.dt740_151.R5CPerAlColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_151.R5CPerAlColumn), value, Me.dt740_151.R5CPerAlColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Unlike the Short code columns, this code is a string, and its setter matches whole
        ''' entries of its list rather than substrings.
        ''' </summary>
        Public Property R5CCodice() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_151.R5CCodiceColumn), Me.dt740_151.R5CCodiceColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The value must equal one whole entry. A blank, A, B, C, "" or Nothing is stored,
                ' while D or "A|B" is rejected and the field keeps its old value.
                If value <> "" AndAlso Array.IndexOf(" |A|B|C".Split("|"c), value) < 0 Then
                    ' This line is reached only for a non-empty value, because VB treats Nothing
                    ' as equal to "" in the test above. So value.ToString here never runs on
                    ' Nothing.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R5CCodice della tabella 740_151", value.ToString))
                    Exit Property
                End If
                Me.SetField(Me.Item(Me.dt740_151.R5CCodiceColumn), value, Me.dt740_151.R5CCodiceColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Long amount with the usual bolNegative getter flag. It is set independently of R5CVers.
        ''' </summary>
        Public Property R5CDov(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_151.R5CDovColumn), Me.dt740_151.R5CDovColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_151.R5CDovColumn), value, Me.dt740_151.R5CDovColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Stored independently of R5CDov. No difference or balance between the two is computed in
        ''' this row class.
        ''' </summary>
        Public Property R5CVers(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_151.R5CVersColumn), Me.dt740_151.R5CVersColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_151.R5CVersColumn), value, Me.dt740_151.R5CVersColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Short code with a narrower list than the income codes.
        ''' </summary>
        Public Property R5CCodiceContrSosp() As Short

            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_151.R5CCodiceContrSospColumn), Me.dt740_151.R5CCodiceContrSospColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Only 0 to 3 pass the substring test. Values 4 through 9, multi-digit values and
                ' negative values are rejected, shown in a message box, and not stored.
                If Not "0|1|2|3".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R5CCodiceContrSosp della tabella 740_151", value.ToString))
                    Exit Property
                End If
                Me.SetField(Me.Item(Me.dt740_151.R5CCodiceContrSospColumn), value, Me.dt740_151.R5CCodiceContrSospColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Amount set separately from R5CCodiceContrSosp. A code of 0 does not clear it, and a
        ''' rejected code does not block it.
        ''' </summary>
        Public Property R5CContrSosp(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_151.R5CContrSospColumn), Me.dt740_151.R5CContrSospColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_151.R5CContrSospColumn), value, Me.dt740_151.R5CContrSospColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Kept as text through GetFieldString, unlike the Long amounts around it. No conversion or
        ''' validation happens on set.
        ''' </summary>
        Public Property R5CBaseImp() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_151.R5CBaseImpColumn), Me.dt740_151.R5CBaseImpColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_151.R5CBaseImpColumn), value, Me.dt740_151.R5CBaseImpColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Same getter and setter shape as R5BRedCPB, but bound to the R5C column. The bolNegative
        ''' flag again affects reading only.
        ''' </summary>
        Public Property R5CRedCPB(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_151.R5CRedCPBColumn), Me.dt740_151.R5CRedCPBColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_151.R5CRedCPBColumn), value, Me.dt740_151.R5CRedCPBColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Unlike R5BRedEffettivo, this property takes no bolNegative argument and passes False to
        ''' GetFieldlong. Callers therefore cannot ask for the other reading of this column through
        ''' this property.
        ''' </summary>
        Public Property R5CRedEffettivo() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_151.R5CRedEffettivoColumn), Me.dt740_151.R5CRedEffettivoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt740_151.R5CRedEffettivoColumn), value, Me.dt740_151.R5CRedEffettivoColumn.ColumnName)
            End Set

        End Property

    End Class

End Class
