' Gives each row of the 740_020 table typed accessors, one property per column, ready for a
' property grid, inside a partial nested row class. Every getter reads the cell through the row's
' default indexer and hands it, with the column name, to a typed base reader: GetFieldString,
' GetFieldShort or GetFieldlong. Every setter passes the cell value, the new value and the column
' name to SetField(Of T). Column objects all come from dt740_020, so every accessor here relies on
' that member's column properties. Setters of combo-backed Short columns check the value against
' the list in the Description's cbo marker; a value not in the list gets a modal MsgBox and leaves
' the cell unchanged. Each Long column comes as a pair: a read-write property that passes False to
' GetFieldlong, and a read-only overload that forwards the caller's bolNegative flag.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.ComponentModel

Partial Public Class ds740_020
    Inherits DataSetBase

    Partial Public Class _740_020Row
        Inherits DataRowBase

#Region "Column Property "
        ''' <summary>
        ''' These attributes come from System.ComponentModel. Category groups the property in a
        ''' property grid and DisplayName is its label there. Description supplies the help text,
        ''' which here also carries bracketed markers such as {pk} and {lun=12}. DebuggerNonUserCode
        ''' makes the debugger step over the accessors.
        ''' </summary>
        <Description("Chiave Padre         - {pk} {lun=12}"), _
        Category("Principale"), _
        DisplayName("ChiavePadre"), _
        System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ChiavePadre() As String
            Get
                ' The getter does no conversion of its own. Whatever GetFieldString returns for
                ' the cell value and column name is returned unchanged, so any handling of an
                ' empty or null cell lives in that reader.
                Return GetFieldString(Me(dt740_020.ChiavePadreColumn), dt740_020.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The setter writes any string straight through SetField(Of String), whatever the
                ' {pk} and lun markers say. It hands over both the current cell value and the new
                ' one.
                Me.SetField(Of String)(Me(dt740_020.ChiavePadreColumn), Value, dt740_020.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The second {pk}-marked string column, read and written the same way as ChiavePadre;
        ''' nothing in this class compares the text against lun=20.
        ''' </summary>
        <Description("Chiave Interfaccia   - {pk} {lun=20}"), _
        Category("Principale"), _
        DisplayName("ChiaveCustom"), _
        System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt740_020.ChiaveCustomColumn), dt740_020.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_020.ChiaveCustomColumn), Value, dt740_020.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Provenienza and Provenienza2 are both Short columns marked {pk}. The two properties
        ''' differ only in which column object of dt740_020 they hand to GetFieldShort and SetField.
        ''' </summary>
        <Description("Provenienza          - {pk}"), _
        Category("Principale"), _
        DisplayName("Provenienza"), _
        System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Provenienza() As Short
            Get
                Return GetFieldShort(Me(dt740_020.ProvenienzaColumn), dt740_020.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Of Short)(Me(dt740_020.ProvenienzaColumn), Value, dt740_020.ProvenienzaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Provenienza2 has the same Description text as Provenienza but its own column. Only
        ''' the DisplayName tells the two apart in a property grid.
        ''' </summary>
        <Description("Provenienza          - {pk}"), _
        Category("Principale"), _
        DisplayName("Provenienza2"), _
        System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Provenienza2() As Short
            Get
                ' Uses Provenienza2Column, not ProvenienzaColumn; swapping the two column objects
                ' would make this property read and write the other key part.
                Return GetFieldShort(Me(dt740_020.Provenienza2Column), dt740_020.Provenienza2Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Of Short)(Me(dt740_020.Provenienza2Column), Value, dt740_020.Provenienza2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' No check on this setter: any string is stored, whatever its length or the null note
        ''' in the Description.
        ''' </summary>
        <Description("Forza quadro         - % Allow null % {lun=1}"), _
        Category("Principale"), _
        DisplayName("ForzaQuadro"), _
        System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ForzaQuadro() As String
            Get
                ' The Description marks the column as nullable with a one-character length; what a
                ' null cell becomes on read is up to GetFieldString.
                Return GetFieldString(Me(dt740_020.ForzaQuadroColumn), dt740_020.ForzaQuadroColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_020.ForzaQuadroColumn), Value, dt740_020.ForzaQuadroColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' First of the combo-backed columns. The cbo list in the Description is written out again
        ''' in the setter check, so changing the allowed values means editing both strings.
        ''' </summary>
        <Description("Dati CU modificati---{cbo=0|1}"), _
        Category("Principale"), _
        DisplayName("DatiModCU"), _
        System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DatiModCU() As Short
            Get
                Return GetFieldShort(Me(dt740_020.DatiModCUColumn), dt740_020.DatiModCUColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' A plain substring test on "0|1": Value.ToString gives "0" or "1", which match,
                ' while 2 gives "2", which is not found. A two-digit or negative value cannot
                ' match, because the list has no two adjacent digits and no minus sign, so only 0
                ' and 1 pass.
                If Not "0|1".Contains(Value.ToString) Then
                    ' MsgBox opens a modal dialog that blocks the calling thread until it is
                    ' closed, so a rejected value pauses even non-interactive callers at this
                    ' point.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna DatiModCU" & _
                                         " della tabella 740_020", Value.ToString))
                    ' Leaving here skips SetField, so the cell keeps its previous value. The
                    ' caller gets no exception or return code; only the dialog reports the
                    ' rejection.
                    Exit Property
                End If
                ' Reached only when the value's text was found in the list.
                Me.SetField(Of Short)(Me(dt740_020.DatiModCUColumn), Value, dt740_020.DatiModCUColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same 0|1 rule as DatiModCU, with a message that differs only in the column name.
        ''' </summary>
        <Description("Calc CU incompleto---{cbo=0|1}"), _
        Category("Principale"), _
        DisplayName("Calc_C"), _
        System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Calc_C() As Short
            Get
                Return GetFieldShort(Me(dt740_020.Calc_CColumn), dt740_020.Calc_CColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Worked example: Value 1 becomes "1", which is found in "0|1", so it is stored.
                ' Value 5 becomes "5", which is not found, so the message appears and the cell
                ' stays as it was.
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_C" & _
                                         " della tabella 740_020", Value.ToString))
                    Exit Property
                End If
                Me.SetField(Of Short)(Me(dt740_020.Calc_CColumn), Value, dt740_020.Calc_CColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The allowed codes skip 1, 3, 5 and 7 and run unbroken from 8 to 17. The two-digit
        ''' entries are why the check below is built differently from the single-digit lists.
        ''' </summary>
        <Description("Riep.En. rien I.T.---{cbo=0|2|4|6|8|9|10|11|12|13|14|15|16|17}"), _
        Category("Principale"), _
        DisplayName("C_RienIT"), _
        System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property C_RienIT() As Short
            Get
                Return GetFieldShort(Me(dt740_020.C_RienITColumn), dt740_020.C_RienITColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Both the list and the probe are wrapped in pipes, so only whole entries match.
                ' 10 becomes "|10|", which is found; 1 becomes "|1|", which never occurs even
                ' though the digit 1 appears inside 10 to 17; 3 becomes "|3|", which is not found.
                ' The outer pipes let the first entry 0 and the last entry 17 match as well.
                If Not "|0|2|4|6|8|9|10|11|12|13|14|15|16|17|".Contains("|" & Value.ToString & "|") Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna C_RienIT" & _
                                         " della tabella 740_020", Value.ToString))
                    ' A refused code leaves the earlier code in the cell, so a previously valid
                    ' value survives a bad assignment.
                    Exit Property
                End If
                Me.SetField(Of Short)(Me(dt740_020.C_RienITColumn), Value, dt740_020.C_RienITColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Eight allowed digits, with 5 and 6 left out; the setter repeats the same list.
        ''' </summary>
        <Description("Riep.En. 1/Cod.fiscale---{cbo=0|1|2|3|4|7|8|9}"), _
        Category("Principale"), _
        DisplayName("C1_CodPen"), _
        System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property C1_CodPen() As Short
            Get
                Return GetFieldShort(Me(dt740_020.C1_CodPenColumn), dt740_020.C1_CodPenColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Every entry is a single digit between pipes, so the bare substring test accepts
                ' exactly the listed digits. 4 passes, 5 and 6 fail, and 10 fails because "10"
                ' never occurs in the string.
                If Not "0|1|2|3|4|7|8|9".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna C1_CodPen" & _
                                         " della tabella 740_020", Value.ToString))
                    Exit Property
                End If
                Me.SetField(Of Short)(Me(dt740_020.C1_CodPenColumn), Value, dt740_020.C1_CodPenColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A three-value combo, 0|1|2, with the same check-then-store setter.
        ''' </summary>
        <Description("Riep.En. 1/trasferta assente---{cbo=0|1|2}"), _
        Category("Principale"), _
        DisplayName("C1_TfrAssente"), _
        System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property C1_TfrAssente() As Short
            Get
                Return GetFieldShort(Me(dt740_020.C1_TfrAssenteColumn), dt740_020.C1_TfrAssenteColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' 2 matches the last entry, while 3 and -1 do not occur in "0|1|2" and are refused
                ' with the message.
                If Not "0|1|2".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna C1_TfrAssente" & _
                                         " della tabella 740_020", Value.ToString))
                    Exit Property
                End If
                Me.SetField(Of Short)(Me(dt740_020.C1_TfrAssenteColumn), Value, dt740_020.C1_TfrAssenteColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A string column with no combo list, so unlike the Short neighbours around it the setter
        ''' stores any text it is given.
        ''' </summary>
        <Description("Riep.En. 1/azzerata GG.----{lun=1"), _
        Category("Principale"), _
        DisplayName("C1_AzzGG"), _
        System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property C1_AzzGG() As String
            Get
                Return GetFieldString(Me(dt740_020.C1_AzzGGColumn), dt740_020.C1_AzzGGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_020.C1_AzzGGColumn), Value, dt740_020.C1_AzzGGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Category switches to "LavDip", so this and the following properties form a separate
        ''' group in a categorised grid. The Short day count is stored without any range check.
        ''' </summary>
        <Description("Riep.En. 1/GG lav"), _
        Category("LavDip"), _
        DisplayName("C1_GGTot"), _
        System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property C1_GGTot() As Short
            Get
                Return GetFieldShort(Me(dt740_020.C1_GGTotColumn), dt740_020.C1_GGTotColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Of Short)(Me(dt740_020.C1_GGTotColumn), Value, dt740_020.C1_GGTotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' From here on, amount columns are Long and are read through GetFieldlong, whose third
        ''' argument is the bolNegative flag; this parameterless form always passes False.
        ''' </summary>
        <Description("Riep.En. 1/TOT REDDITI"), _
        Category("LavDip"), _
        DisplayName("C1_Redd"), _
        System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property C1_Redd() As Long
            Get
                ' Reads the same cell with the same flag as C1_Redd(False), so the two return
                ' identical values.
                Return GetFieldlong(Me(dt740_020.C1_ReddColumn), dt740_020.C1_ReddColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt740_020.C1_ReddColumn), Value, dt740_020.C1_ReddColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' An overload by parameter list. C1_Redd with no argument resolves to the read-write
        ''' property above, and C1_Redd(flag) resolves to this read-only one, which carries no
        ''' Description, Category or DisplayName.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property C1_Redd(ByVal bolNegative As Boolean) As Long
            Get
                ' Forwards the caller's flag unchanged; what True changes compared with False is
                ' decided inside GetFieldlong.
                Return GetFieldlong(Me(dt740_020.C1_ReddColumn), dt740_020.C1_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The combo list 0|1|2|3|5|6 leaves out 4, and the setter repeats it.
        ''' </summary>
        <Description("Riep.En. 1/redd. esteri-- {cbo=0|1|2|3|5|6}"), _
        Category("LavDip"), _
        DisplayName("C1_ReddEsteri"), _
        System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property C1_ReddEsteri() As Short
            Get
                Return GetFieldShort(Me(dt740_020.C1_ReddEsteriColumn), dt740_020.C1_ReddEsteriColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Worked example: 6 becomes "6", which is found at the end, so it is stored. 4
                ' becomes "4", which is absent, so it is refused and the cell keeps whatever
                ' listed value it already had.
                If Not "0|1|2|3|5|6".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna C1_ReddEsteri" & _
                                         " della tabella 740_020", Value.ToString))
                    Exit Property
                End If
                Me.SetField(Of Short)(Me(dt740_020.C1_ReddEsteriColumn), Value, dt740_020.C1_ReddEsteriColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same Long pair pattern as C1_Redd: the read-write property fixes bolNegative to False,
        ''' and the read-only overload lets the caller choose.
        ''' </summary>
        <Description("Riep.En. 1/Tot. Rit. en.1"), _
        Category("LavDip"), _
        DisplayName("C1_Riten"), _
        System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property C1_Riten() As Long
            Get
                Return GetFieldlong(Me(dt740_020.C1_RitenColumn), dt740_020.C1_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes through SetField(Of Long) with no sign or range check, so a negative
                ' amount is passed on as given.
                Me.SetField(Of Long)(Me(dt740_020.C1_RitenColumn), Value, dt740_020.C1_RitenColumn.ColumnName)
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property C1_Riten(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_020.C1_RitenColumn), dt740_020.C1_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Both accessors target C1_RITAColumn, so writing through the property and reading through
        ''' either overload touch one cell.
        ''' </summary>
        <Description("Riep.En. 1/Rit.acc.liquid. en.1"), _
        Category("LavDip"), _
        DisplayName("C1_RITA"), _
        System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property C1_RITA() As Long
            Get
                Return GetFieldlong(Me(dt740_020.C1_RITAColumn), dt740_020.C1_RITAColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt740_020.C1_RITAColumn), Value, dt740_020.C1_RITAColumn.ColumnName)
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property C1_RITA(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_020.C1_RITAColumn), dt740_020.C1_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A pair on the regional-surcharge amount, with the same fixed-False reader and
        ''' flag-taking reader as the other amounts.
        ''' </summary>
        <Description("Riep.En. 1/Addiz.regionali sw en.1"), _
        Category("LavDip"), _
        DisplayName("C1_AddReg"), _
        System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property C1_AddReg() As Long
            Get
                Return GetFieldlong(Me(dt740_020.C1_AddRegColumn), dt740_020.C1_AddRegColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt740_020.C1_AddRegColumn), Value, dt740_020.C1_AddRegColumn.ColumnName)
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property C1_AddReg(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_020.C1_AddRegColumn), dt740_020.C1_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read and written like the other Long amounts; the {pk} marker in the Description changes
        ''' nothing in these accessors.
        ''' </summary>
        <Description("Riep.En. 1/Addiz.comunali 4Ri---{pk}"), _
        Category("LavDip"), _
        DisplayName("C1_Acc"), _
        System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property C1_Acc() As Long
            Get
                Return GetFieldlong(Me(dt740_020.C1_AccColumn), dt740_020.C1_AccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt740_020.C1_AccColumn), Value, dt740_020.C1_AccColumn.ColumnName)
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property C1_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_020.C1_AccColumn), dt740_020.C1_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The same pair pattern on C1_SaldoAddComColumn, with no link in this class between this
        ''' amount and C1_Acc.
        ''' </summary>
        <Description("Riep.En. 1/somma add.com. su 4Ri---{pk}"), _
        Category("LavDip"), _
        DisplayName("C1_SaldoAddCom"), _
        System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property C1_SaldoAddCom() As Long
            Get
                Return GetFieldlong(Me(dt740_020.C1_SaldoAddComColumn), dt740_020.C1_SaldoAddComColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt740_020.C1_SaldoAddComColumn), Value, dt740_020.C1_SaldoAddComColumn.ColumnName)
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property C1_SaldoAddCom(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_020.C1_SaldoAddComColumn), dt740_020.C1_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Another amount pair; no value is derived from other columns here, since each property
        ''' only moves one cell.
        ''' </summary>
        <Description("Riep.En. 1/Acc.comun.dovuta---{pk}"), _
        Category("LavDip"), _
        DisplayName("C1_AccCor"), _
        System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property C1_AccCor() As Long
            Get
                Return GetFieldlong(Me(dt740_020.C1_AccCorColumn), dt740_020.C1_AccCorColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt740_020.C1_AccCorColumn), Value, dt740_020.C1_AccCorColumn.ColumnName)
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property C1_AccCor(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_020.C1_AccCorColumn), dt740_020.C1_AccCorColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Category changes to "Superbonus". This Short code column uses the 0|1|2 combo, so
        ''' exactly the same values pass as for C1_TfrAssente.
        ''' </summary>
        <Description("Riep.En. 1/Cod.certif.tras.390xx---{cbo=0|1|2}"), _
        Category("Superbonus"), _
        DisplayName("C1_CodTra390"), _
        System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property C1_CodTra390() As Short
            Get
                Return GetFieldShort(Me(dt740_020.C1_CodTra390Column), dt740_020.C1_CodTra390Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Single-digit list, so 0, 1 and 2 are accepted, and 3, 12 and negative values are
                ' refused with the message.
                If Not "0|1|2".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna C1_CodTra390" & _
                                         " della tabella 740_020", Value.ToString))
                    Exit Property
                End If
                Me.SetField(Of Short)(Me(dt740_020.C1_CodTra390Column), Value, dt740_020.C1_CodTra390Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Long pairs of the Superbonus group follow, each with a fixed-False property and a
        ''' flag-taking read-only overload on the same column.
        ''' </summary>
        <Description("Riep.En. 1/Rit.cert.max trasf.rag.391xx"), _
        Category("Superbonus"), _
        DisplayName("C1_Tra391"), _
        System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property C1_Tra391() As Long
            Get
                Return GetFieldlong(Me(dt740_020.C1_Tra391Column), dt740_020.C1_Tra391Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt740_020.C1_Tra391Column), Value, dt740_020.C1_Tra391Column.ColumnName)
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property C1_Tra391(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_020.C1_Tra391Column), dt740_020.C1_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read and written like the other Long amounts; the {pk} note in the Description has no
        ''' effect on these accessors.
        ''' </summary>
        <Description("Riep.En. 1/Quota tot.redd. ese-- {pk}"), _
        Category("Superbonus"), _
        DisplayName("C1_QuoReddEse"), _
        System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property C1_QuoReddEse() As Long
            Get
                Return GetFieldlong(Me(dt740_020.C1_QuoReddEseColumn), dt740_020.C1_QuoReddEseColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt740_020.C1_QuoReddEseColumn), Value, dt740_020.C1_QuoReddEseColumn.ColumnName)
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property C1_QuoReddEse(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_020.C1_QuoReddEseColumn), dt740_020.C1_QuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A plain amount pair; the setter stores the Long unchanged through SetField(Of Long).
        ''' </summary>
        <Description("Riep.En. 1/Eserciz.descr.n.11xx-463xx"), _
        Category("Superbonus"), _
        DisplayName("C1_Ese463"), _
        System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property C1_Ese463() As Long
            Get
                Return GetFieldlong(Me(dt740_020.C1_Ese463Column), dt740_020.C1_Ese463Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt740_020.C1_Ese463Column), Value, dt740_020.C1_Ese463Column.ColumnName)
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property C1_Ese463(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_020.C1_Ese463Column), dt740_020.C1_Ese463Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pair pattern, on C1_RedLav721Column.
        ''' </summary>
        <Description("Riep.En. 1/Redd.lav.dipen.n.721xx"), _
        Category("Superbonus"), _
        DisplayName("C1_RedLav721"), _
        System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property C1_RedLav721() As Long
            Get
                Return GetFieldlong(Me(dt740_020.C1_RedLav721Column), dt740_020.C1_RedLav721Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt740_020.C1_RedLav721Column), Value, dt740_020.C1_RedLav721Column.ColumnName)
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property C1_RedLav721(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_020.C1_RedLav721Column), dt740_020.C1_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The last amount pair of the row, again a fixed-False property plus a read-only overload.
        ''' </summary>
        <Description("Riep.En. 1/Bonus aut., ec.n.723xx"), _
        Category("Superbonus"), _
        DisplayName("C1_Bonus723"), _
        System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property C1_Bonus723() As Long
            Get
                Return GetFieldlong(Me(dt740_020.C1_Bonus723Column), dt740_020.C1_Bonus723Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt740_020.C1_Bonus723Column), Value, dt740_020.C1_Bonus723Column.ColumnName)
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property C1_Bonus723(ByVal bolNegative As Boolean) As Long
            Get
                ' Called with False, this returns the same value as the parameterless C1_Bonus723
                ' above, since both read C1_Bonus723Column through GetFieldlong.
                Return GetFieldlong(Me(dt740_020.C1_Bonus723Column), dt740_020.C1_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

    End Class

End Class
