' Adds typed accessors to the nested row class _IMP_072Row, so callers read and write columns of
' the dtIMP_072 table through properties instead of raw column lookups. Each property takes the
' current cell with Item(column) and hands it, with that column's name, to the inherited
' GetFieldShort, GetFieldlong or SetField helpers, so conversion and storage rules live in
' DataRowBase rather than here. Most Long columns are exposed twice: as a read/write property and
' as a read-only overload taking bolNegative, which reads the same cell and forwards the flag.
' Short columns prefixed Calc sit beside matching CP6 or CP7 values. Only the CP11_Cessazione
' setter checks its input before writing.
Partial Public Class dsTraIMP_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


#Region "DataRow"


    Partial Public Class _IMP_072Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region "Proprieta"

        ''' <summary>
        ''' Short column stored next to CP6_Plusvalenze; nothing in this row reads one when getting
        ''' or setting the other, so any link between the pair has to be kept by the code that uses
        ''' them.
        ''' </summary>
        Public Property CalcCP6_Plusvalenze() As Short
            Get
                ' The column object is looked up again on every call and its ColumnName is passed
                ' alongside the cell value, so a renamed column changes what the helper receives
                ' without any edit here.
                Return GetFieldShort(Item(Me.dtIMP_072.CalcCP6_PlusvalenzeColumn), dtIMP_072.CalcCP6_PlusvalenzeColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The setter writes straight through SetField with no range or list check, unlike
                ' CP11_Cessazione at the end of the class; any Short the caller supplies is handed
                ' on.
                SetField(Item(Me.dtIMP_072.CalcCP6_PlusvalenzeColumn), Value, dtIMP_072.CalcCP6_PlusvalenzeColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Parameterless form of an overloaded property: VB picks this read/write version when no
        ''' argument is given and the read-only one below when a Boolean is passed.
        ''' </summary>
        Public Property CP6_Plusvalenze() As Long
            Get
                ' Uses the two-argument GetFieldlong, so the result is whatever that helper
                ' returns by default, with no bolNegative flag involved.
                Return GetFieldlong(Item(Me.dtIMP_072.CP6_PlusvalenzeColumn), dtIMP_072.CP6_PlusvalenzeColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' Value arrives already as Long, so a caller holding an Integer widens it
                ' implicitly; the cell is replaced through SetField rather than by assigning Item
                ' directly.
                SetField(Item(Me.dtIMP_072.CP6_PlusvalenzeColumn), Value, dtIMP_072.CP6_PlusvalenzeColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only companion that reads the same CP6_PlusvalenzeColumn cell; it has no setter, so
        ''' writes must go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property CP6_Plusvalenze(ByVal bolNegative As Boolean) As Long
            Get
                ' The only difference from the parameterless getter is the extra bolNegative
                ' argument, so any difference between the two results comes from how GetFieldlong
                ' handles that flag.
                Return GetFieldlong(Item(Me.dtIMP_072.CP6_PlusvalenzeColumn), dtIMP_072.CP6_PlusvalenzeColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The property and column are both named CalcCP6_SopravvAttiv, while the Long value below
        ''' is CP6_SopravvAttive; keep the spelling as it stands when referring to either.
        ''' </summary>
        Public Property CalcCP6_SopravvAttiv() As Short
            Get
                Return GetFieldShort(Item(Me.dtIMP_072.CalcCP6_SopravvAttivColumn), dtIMP_072.CalcCP6_SopravvAttivColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Item(Me.dtIMP_072.CalcCP6_SopravvAttivColumn), Value, dtIMP_072.CalcCP6_SopravvAttivColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as CP6_Plusvalenze: a read/write Long here and a read-only overload with
        ''' bolNegative below, both bound to CP6_SopravvAttiveColumn.
        ''' </summary>
        Public Property CP6_SopravvAttive() As Long
            Get
                Return GetFieldlong(Item(Me.dtIMP_072.CP6_SopravvAttiveColumn), dtIMP_072.CP6_SopravvAttiveColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Item(Me.dtIMP_072.CP6_SopravvAttiveColumn), Value, dtIMP_072.CP6_SopravvAttiveColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Must keep the same column as the parameterless property; pointing it at another column
        ''' would make the two overloads of one name report different cells.
        ''' </summary>
        Public ReadOnly Property CP6_SopravvAttive(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Item(Me.dtIMP_072.CP6_SopravvAttiveColumn), dtIMP_072.CP6_SopravvAttiveColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Another Calc Short written through SetField without validation, sitting beside the
        ''' CP6_ReddPart value.
        ''' </summary>
        Public Property CalcCP6_ReddPart() As Short
            Get
                Return GetFieldShort(Item(Me.dtIMP_072.CalcCP6_ReddPartColumn), dtIMP_072.CalcCP6_ReddPartColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Item(Me.dtIMP_072.CalcCP6_ReddPartColumn), Value, dtIMP_072.CalcCP6_ReddPartColumn.ColumnName)
            End Set
        End Property

        Public Property CP6_ReddPart() As Long
            Get
                Return GetFieldlong(Item(Me.dtIMP_072.CP6_ReddPartColumn), dtIMP_072.CP6_ReddPartColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Item(Me.dtIMP_072.CP6_ReddPartColumn), Value, dtIMP_072.CP6_ReddPartColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Forwards bolNegative unchanged; the caller chooses the flag on each read, and nothing
        ''' about it is stored in the row.
        ''' </summary>
        Public ReadOnly Property CP6_ReddPart(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Item(Me.dtIMP_072.CP6_ReddPartColumn), dtIMP_072.CP6_ReddPartColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short column beside CP6_UtiliDistr, following the same unchecked get and set pattern as
        ''' the other Calc columns.
        ''' </summary>
        Public Property CalcCP6_UtiliDistr() As Short
            Get
                Return GetFieldShort(Item(Me.dtIMP_072.CalcCP6_UtiliDistrColumn), dtIMP_072.CalcCP6_UtiliDistrColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Item(Me.dtIMP_072.CalcCP6_UtiliDistrColumn), Value, dtIMP_072.CalcCP6_UtiliDistrColumn.ColumnName)
            End Set
        End Property

        Public Property CP6_UtiliDistr() As Long
            Get
                Return GetFieldlong(Item(Me.dtIMP_072.CP6_UtiliDistrColumn), dtIMP_072.CP6_UtiliDistrColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Item(Me.dtIMP_072.CP6_UtiliDistrColumn), Value, dtIMP_072.CP6_UtiliDistrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP6_UtiliDistr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Item(Me.dtIMP_072.CP6_UtiliDistrColumn), dtIMP_072.CP6_UtiliDistrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Calc Short for CP6_Minusvalenze; like the others, setting it leaves CP6_Minusvalenze as
        ''' it was.
        ''' </summary>
        Public Property CalcCP6_Minusvalenze() As Short
            Get
                Return GetFieldShort(Item(Me.dtIMP_072.CalcCP6_MinusvalenzeColumn), dtIMP_072.CalcCP6_MinusvalenzeColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Item(Me.dtIMP_072.CalcCP6_MinusvalenzeColumn), Value, dtIMP_072.CalcCP6_MinusvalenzeColumn.ColumnName)
            End Set
        End Property

        Public Property CP6_Minusvalenze() As Long
            Get
                Return GetFieldlong(Item(Me.dtIMP_072.CP6_MinusvalenzeColumn), dtIMP_072.CP6_MinusvalenzeColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Item(Me.dtIMP_072.CP6_MinusvalenzeColumn), Value, dtIMP_072.CP6_MinusvalenzeColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload for CP6_Minusvalenze; both forms of the name read
        ''' CP6_MinusvalenzeColumn, so they always see the same stored cell.
        ''' </summary>
        Public ReadOnly Property CP6_Minusvalenze(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Item(Me.dtIMP_072.CP6_MinusvalenzeColumn), dtIMP_072.CP6_MinusvalenzeColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Spelled CalcCP6_SopravvPassi, while the value below is CP6_SopravvPassive; the column
        ''' names follow the same spelling.
        ''' </summary>
        Public Property CalcCP6_SopravvPassi() As Short
            Get
                Return GetFieldShort(Item(Me.dtIMP_072.CalcCP6_SopravvPassiColumn), dtIMP_072.CalcCP6_SopravvPassiColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Item(Me.dtIMP_072.CalcCP6_SopravvPassiColumn), Value, dtIMP_072.CalcCP6_SopravvPassiColumn.ColumnName)
            End Set
        End Property

        Public Property CP6_SopravvPassive() As Long
            Get
                Return GetFieldlong(Item(Me.dtIMP_072.CP6_SopravvPassiveColumn), dtIMP_072.CP6_SopravvPassiveColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Item(Me.dtIMP_072.CP6_SopravvPassiveColumn), Value, dtIMP_072.CP6_SopravvPassiveColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP6_SopravvPassive(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Item(Me.dtIMP_072.CP6_SopravvPassiveColumn), dtIMP_072.CP6_SopravvPassiveColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Calc Short beside CP6_PerdCred, with no check on the value written.
        ''' </summary>
        Public Property CalcCP6_PerdCred() As Short
            Get
                Return GetFieldShort(Item(Me.dtIMP_072.CalcCP6_PerdCredColumn), dtIMP_072.CalcCP6_PerdCredColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Item(Me.dtIMP_072.CalcCP6_PerdCredColumn), Value, dtIMP_072.CalcCP6_PerdCredColumn.ColumnName)
            End Set
        End Property

        Public Property CP6_PerdCred() As Long
            Get
                Return GetFieldlong(Item(Me.dtIMP_072.CP6_PerdCredColumn), dtIMP_072.CP6_PerdCredColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Item(Me.dtIMP_072.CP6_PerdCredColumn), Value, dtIMP_072.CP6_PerdCredColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP6_PerdCred(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Item(Me.dtIMP_072.CP6_PerdCredColumn), dtIMP_072.CP6_PerdCredColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last Calc Short of the CP6 group, beside CP6_PerdPart.
        ''' </summary>
        Public Property CalcCP6_PerdPart() As Short
            Get
                Return GetFieldShort(Item(Me.dtIMP_072.CalcCP6_PerdPartColumn), dtIMP_072.CalcCP6_PerdPartColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Item(Me.dtIMP_072.CalcCP6_PerdPartColumn), Value, dtIMP_072.CalcCP6_PerdPartColumn.ColumnName)
            End Set
        End Property

        Public Property CP6_PerdPart() As Long
            Get
                Return GetFieldlong(Item(Me.dtIMP_072.CP6_PerdPartColumn), dtIMP_072.CP6_PerdPartColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Item(Me.dtIMP_072.CP6_PerdPartColumn), Value, dtIMP_072.CP6_PerdPartColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP6_PerdPart(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Item(Me.dtIMP_072.CP6_PerdPartColumn), dtIMP_072.CP6_PerdPartColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The CP7 group begins here; CP7_ReddConc and CP7_Variazioni have a Long value and a
        ''' bolNegative overload but no Calc Short companion.
        ''' </summary>
        Public Property CP7_ReddConc() As Long
            Get
                Return GetFieldlong(Item(Me.dtIMP_072.CP7_ReddConcColumn), dtIMP_072.CP7_ReddConcColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Item(Me.dtIMP_072.CP7_ReddConcColumn), Value, dtIMP_072.CP7_ReddConcColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP7_ReddConc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Item(Me.dtIMP_072.CP7_ReddConcColumn), dtIMP_072.CP7_ReddConcColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long value with read/write and read-only forms, both over CP7_VariazioniColumn.
        ''' </summary>
        Public Property CP7_Variazioni() As Long
            Get
                Return GetFieldlong(Item(Me.dtIMP_072.CP7_VariazioniColumn), dtIMP_072.CP7_VariazioniColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Item(Me.dtIMP_072.CP7_VariazioniColumn), Value, dtIMP_072.CP7_VariazioniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP7_Variazioni(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Item(Me.dtIMP_072.CP7_VariazioniColumn), dtIMP_072.CP7_VariazioniColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Only CP7 column with a Calc Short companion, paired with CP7_ReddMin below.
        ''' </summary>
        Public Property CalcCP7_ReddMin() As Short
            Get
                Return GetFieldShort(Item(Me.dtIMP_072.CalcCP7_ReddMinColumn), dtIMP_072.CalcCP7_ReddMinColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Item(Me.dtIMP_072.CalcCP7_ReddMinColumn), Value, dtIMP_072.CalcCP7_ReddMinColumn.ColumnName)
            End Set
        End Property

        Public Property CP7_ReddMin() As Long
            Get
                Return GetFieldlong(Item(Me.dtIMP_072.CP7_ReddMinColumn), dtIMP_072.CP7_ReddMinColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Item(Me.dtIMP_072.CP7_ReddMinColumn), Value, dtIMP_072.CP7_ReddMinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP7_ReddMin(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Item(Me.dtIMP_072.CP7_ReddMinColumn), dtIMP_072.CP7_ReddMinColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long value with the usual pair of accessors; the setter does not compare it with any
        ''' other CP7 column.
        ''' </summary>
        Public Property CP7_SogliaCPB() As Long
            Get
                Return GetFieldlong(Item(Me.dtIMP_072.CP7_SogliaCPBColumn), dtIMP_072.CP7_SogliaCPBColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Item(Me.dtIMP_072.CP7_SogliaCPBColumn), Value, dtIMP_072.CP7_SogliaCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP7_SogliaCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Item(Me.dtIMP_072.CP7_SogliaCPBColumn), dtIMP_072.CP7_SogliaCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Stored independently of CP7_ReddConc; writing either leaves the other unchanged, since
        ''' each setter touches one column only.
        ''' </summary>
        Public Property CP7_ReddConcRett() As Long
            Get
                Return GetFieldlong(Item(Me.dtIMP_072.CP7_ReddConcRettColumn), dtIMP_072.CP7_ReddConcRettColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Item(Me.dtIMP_072.CP7_ReddConcRettColumn), Value, dtIMP_072.CP7_ReddConcRettColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP7_ReddConcRett(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Item(Me.dtIMP_072.CP7_ReddConcRettColumn), dtIMP_072.CP7_ReddConcRettColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last Long value of the class, again offered as a read/write property plus a bolNegative
        ''' overload.
        ''' </summary>
        Public Property CP7_PerdNoComp() As Long
            Get
                Return GetFieldlong(Item(Me.dtIMP_072.CP7_PerdNoCompColumn), dtIMP_072.CP7_PerdNoCompColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Item(Me.dtIMP_072.CP7_PerdNoCompColumn), Value, dtIMP_072.CP7_PerdNoCompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP7_PerdNoComp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Item(Me.dtIMP_072.CP7_PerdNoCompColumn), dtIMP_072.CP7_PerdNoCompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short column with no bolNegative overload; it is the only property here whose setter
        ''' filters the value before storing it.
        ''' </summary>
        Public Property CP11_Cessazione() As Short
            Get
                ' Reads go through GetFieldShort like the other Short columns; the list check
                ' applies only when writing.
                Return GetFieldShort(Item(Me.dtIMP_072.CP11_CessazioneColumn), dtIMP_072.CP11_CessazioneColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                'Controllo che il valore da mettere nella Colonna
                'Sia uno di quelli ammessi nelle relazioni.
                If Not "0|1|2|3|5|6|7".Contains(Value.ToString) Then
                    ' Value.ToString must appear somewhere inside the pipe-separated text. With
                    ' single digits, 4 gives "4", which is absent, so it is rejected; 12 gives
                    ' "12", which is absent too, because every digit in the text is followed by a
                    ' pipe. A negative value keeps its minus sign and so also fails. The message
                    ' box blocks until the user dismisses it.
                    MsgBox( _
                     String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CP11_Cessazione della tabella IMP_072", Value.ToString))
                    ' Leaving here skips SetField, so a rejected value leaves the cell as it was,
                    ' and no exception reaches the caller; the caller can only tell the write
                    ' failed by reading the property back.
                    Exit Property
                End If

                ' Reached only for 0, 1, 2, 3, 5, 6 or 7, the single values that pass the check
                ' above.
                SetField(Item(Me.dtIMP_072.CP11_CessazioneColumn), Value, dtIMP_072.CP11_CessazioneColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class

#End Region

End Class
