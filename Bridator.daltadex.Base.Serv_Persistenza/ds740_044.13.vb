' Exposes the cells of one data row as typed properties, each backed by a column object taken from
' dt740_044 and read or written through the DataRowBase helpers GetFieldShort, GetFieldlong,
' GetFieldString and SetField. Every accessor passes the cell value, fetched by indexing the row
' with the column object, together with that column's name. Long amounts each come with a
' read-only overload taking bolNegative, and the plain getter fixes that argument to False.
' Several amounts sit next to a Short column whose name starts with Calc. Two code columns check
' the incoming value against a pipe-separated list before writing, and no property depends on
' another being set first.
Imports System.Data
Imports System.Data.Common
Imports System.Data.OleDb
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds740_044
    Inherits DataSetBase

    Partial Public Class _740_044Row
        Inherits DataRowBase

        ''' <summary>
        ''' Short column with no range check in either direction, so any Short value given to the
        ''' setter is passed to SetField as is.
        ''' </summary>
        Public Property CalcCP6_UtiliDistr() As Short
            Get
                ' Me(column) yields the raw cell object, which is DBNull.Value for an unset cell;
                ' converting it to a Short is left to GetFieldShort, which also receives the
                ' column name.
                Return MyBase.GetFieldShort(Me(dt740_044.CalcCP6_UtiliDistrColumn), dt740_044.CalcCP6_UtiliDistrColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(dt740_044.CalcCP6_UtiliDistrColumn), Value, dt740_044.CalcCP6_UtiliDistrColumn.ColumnName)
            End Set
        End Property

        Public Property CP6_UtiliDistr() As Long
            Get
                ' The plain getter passes False as the third argument, so it reads the same as the
                ' overload below called with bolNegative set to False.
                Return MyBase.GetFieldlong(Me(dt740_044.CP6_UtiliDistrColumn), dt740_044.CP6_UtiliDistrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField receives the cell, the new Long and the column name; no validation
                ' happens here, so zero and negative amounts are written as given.
                MyBase.SetField(Me(dt740_044.CP6_UtiliDistrColumn), Value, dt740_044.CP6_UtiliDistrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Declared ReadOnly, so writes must go through the parameterless property; the caller's
        ''' bolNegative is handed to GetFieldlong unchanged, and the effect of that flag is decided
        ''' inside GetFieldlong.
        ''' </summary>
        Public ReadOnly Property CP6_UtiliDistr(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.CP6_UtiliDistrColumn), dt740_044.CP6_UtiliDistrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same layout as the block above: a Short column whose setter writes without checks,
        ''' followed by a Long amount with a plain property and a bolNegative overload.
        ''' </summary>
        Public Property CalcCP6_Minusvalenze() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_044.CalcCP6_MinusvalenzeColumn), dt740_044.CalcCP6_MinusvalenzeColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(dt740_044.CalcCP6_MinusvalenzeColumn), Value, dt740_044.CalcCP6_MinusvalenzeColumn.ColumnName)
            End Set
        End Property

        Public Property CP6_Minusvalenze() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.CP6_MinusvalenzeColumn), dt740_044.CP6_MinusvalenzeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_044.CP6_MinusvalenzeColumn), Value, dt740_044.CP6_MinusvalenzeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP6_Minusvalenze(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.CP6_MinusvalenzeColumn), dt740_044.CP6_MinusvalenzeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CalcCP6_SopravvPassi() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_044.CalcCP6_SopravvPassiColumn), dt740_044.CalcCP6_SopravvPassiColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(dt740_044.CalcCP6_SopravvPassiColumn), Value, dt740_044.CalcCP6_SopravvPassiColumn.ColumnName)
            End Set
        End Property

        Public Property CP6_SopravvPassive() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.CP6_SopravvPassiveColumn), dt740_044.CP6_SopravvPassiveColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_044.CP6_SopravvPassiveColumn), Value, dt740_044.CP6_SopravvPassiveColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP6_SopravvPassive(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.CP6_SopravvPassiveColumn), dt740_044.CP6_SopravvPassiveColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CalcCP6_PerdCred() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_044.CalcCP6_PerdCredColumn), dt740_044.CalcCP6_PerdCredColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(dt740_044.CalcCP6_PerdCredColumn), Value, dt740_044.CalcCP6_PerdCredColumn.ColumnName)
            End Set
        End Property

        Public Property CP6_PerdCred() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.CP6_PerdCredColumn), dt740_044.CP6_PerdCredColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_044.CP6_PerdCredColumn), Value, dt740_044.CP6_PerdCredColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP6_PerdCred(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.CP6_PerdCredColumn), dt740_044.CP6_PerdCredColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CalcCP6_PerdPart() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_044.CalcCP6_PerdPartColumn), dt740_044.CalcCP6_PerdPartColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(dt740_044.CalcCP6_PerdPartColumn), Value, dt740_044.CalcCP6_PerdPartColumn.ColumnName)
            End Set
        End Property

        Public Property CP6_PerdPart() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.CP6_PerdPartColumn), dt740_044.CP6_PerdPartColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_044.CP6_PerdPartColumn), Value, dt740_044.CP6_PerdPartColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP6_PerdPart(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.CP6_PerdPartColumn), dt740_044.CP6_PerdPartColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike the CP6 amounts, this one has no Calc column in front of it, so it has only the
        ''' amount property and its bolNegative overload.
        ''' </summary>
        Public Property CP7_ReddConc() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.CP7_ReddConcColumn), dt740_044.CP7_ReddConcColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_044.CP7_ReddConcColumn), Value, dt740_044.CP7_ReddConcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As with the CP6 amounts, bolNegative is forwarded untouched, and the plain getter above
        ''' is the False case of this call.
        ''' </summary>
        Public ReadOnly Property CP7_ReddConc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.CP7_ReddConcColumn), dt740_044.CP7_ReddConcColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP7_Variazioni() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.CP7_VariazioniColumn), dt740_044.CP7_VariazioniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_044.CP7_VariazioniColumn), Value, dt740_044.CP7_VariazioniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP7_Variazioni(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.CP7_VariazioniColumn), dt740_044.CP7_VariazioniColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The only Calc column in the CP7 block; it is stored in its own cell, and its setter
        ''' writes any Short without checks.
        ''' </summary>
        Public Property CalcCP7_ReddMin() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_044.CalcCP7_ReddMinColumn), dt740_044.CalcCP7_ReddMinColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(dt740_044.CalcCP7_ReddMinColumn), Value, dt740_044.CalcCP7_ReddMinColumn.ColumnName)
            End Set
        End Property

        Public Property CP7_ReddMin() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.CP7_ReddMinColumn), dt740_044.CP7_ReddMinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_044.CP7_ReddMinColumn), Value, dt740_044.CP7_ReddMinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP7_ReddMin(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.CP7_ReddMinColumn), dt740_044.CP7_ReddMinColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Plain Long amount with the usual pair of getters; nothing here bounds it against the
        ''' other CP7 values, so no relation between them is enforced by these properties.
        ''' </summary>
        Public Property CP7_SogliaCPB() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.CP7_SogliaCPBColumn), dt740_044.CP7_SogliaCPBColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_044.CP7_SogliaCPBColumn), Value, dt740_044.CP7_SogliaCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP7_SogliaCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.CP7_SogliaCPBColumn), dt740_044.CP7_SogliaCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Stored independently of CP7_ReddConc and CP7_Variazioni; writing either of those does
        ''' not change this cell.
        ''' </summary>
        Public Property CP7_ReddConcRett() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.CP7_ReddConcRettColumn), dt740_044.CP7_ReddConcRettColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_044.CP7_ReddConcRettColumn), Value, dt740_044.CP7_ReddConcRettColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP7_ReddConcRett(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.CP7_ReddConcRettColumn), dt740_044.CP7_ReddConcRettColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CP7_PerdNoComp() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.CP7_PerdNoCompColumn), dt740_044.CP7_PerdNoCompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_044.CP7_PerdNoCompColumn), Value, dt740_044.CP7_PerdNoCompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CP7_PerdNoComp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.CP7_PerdNoCompColumn), dt740_044.CP7_PerdNoCompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code column backed by a Short; unlike the amount setters, its setter filters the value
        ''' before storing it.
        ''' </summary>
        Public Property CP11_Cessazione() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_044.CP11_CessazioneColumn), dt740_044.CP11_CessazioneColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Dim bolFind As Boolean
                ' Value.ToString is searched as a substring of the list, and because the digits
                ' are separated by pipes only the listed single digits match: 5 passes, while 4,
                ' 8, 12 and -1 fail, since "12" never appears with 1 and 2 split by a pipe.
                bolFind = "0|1|2|3|5|6|7".Contains(Value.ToString)
                If bolFind = False Then
                    ' On rejection a modal message box is shown and SetField is skipped, so the
                    ' cell keeps its previous value and the caller gets no exception or flag
                    ' telling it the write failed; assigning 4, for example, shows the message and
                    ' leaves the old code in place.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CP11_Cessazione della tabella 740_044", Value.ToString))
                Else
                    MyBase.SetField(Me(dt740_044.CP11_CessazioneColumn), Value, dt740_044.CP11_CessazioneColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property CP11_Decadenza() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_044.CP11_DecadenzaColumn), dt740_044.CP11_DecadenzaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Dim bolFind As Boolean
                ' Same substring test with the list 0 to 5: 5 passes, 6 is rejected, and 10 is
                ' rejected because the list contains no "10"; a rejected value again only raises
                ' the message box and leaves the cell unchanged.
                bolFind = "0|1|2|3|4|5".Contains(Value.ToString)
                If bolFind = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CP11_Decadenza della tabella 740_044", Value.ToString))
                Else
                    MyBase.SetField(Me(dt740_044.CP11_DecadenzaColumn), Value, dt740_044.CP11_DecadenzaColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Kept as a String and read with GetFieldString; the setter applies no format or range
        ''' check, unlike the two code columns above.
        ''' </summary>
        Public Property CP11_Anno() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_044.CP11_AnnoColumn), dt740_044.CP11_AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_044.CP11_AnnoColumn), Value, dt740_044.CP11_AnnoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Tot block holds Long totals with the same getter pair; the setters store the number
        ''' given, and nothing here recomputes a total from the CP6 or CP7 columns.
        ''' </summary>
        Public Property TotRettPlusv() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.TotRettPlusvColumn), dt740_044.TotRettPlusvColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_044.TotRettPlusvColumn), Value, dt740_044.TotRettPlusvColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotRettPlusv(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.TotRettPlusvColumn), dt740_044.TotRettPlusvColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotRettSopravvAtt() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.TotRettSopravvAttColumn), dt740_044.TotRettSopravvAttColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_044.TotRettSopravvAttColumn), Value, dt740_044.TotRettSopravvAttColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotRettSopravvAtt(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.TotRettSopravvAttColumn), dt740_044.TotRettSopravvAttColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotRettMinusv() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.TotRettMinusvColumn), dt740_044.TotRettMinusvColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_044.TotRettMinusvColumn), Value, dt740_044.TotRettMinusvColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotRettMinusv(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.TotRettMinusvColumn), dt740_044.TotRettMinusvColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotRettSopravvPass() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.TotRettSopravvPassColumn), dt740_044.TotRettSopravvPassColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_044.TotRettSopravvPassColumn), Value, dt740_044.TotRettSopravvPassColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotRettSopravvPass(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.TotRettSopravvPassColumn), dt740_044.TotRettSopravvPassColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Only the parameterless property is declared for this total, and its getter passes False
        ''' to GetFieldlong.
        ''' </summary>
        Public Property TotRettPerdCred() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_044.TotRettPerdCredColumn), dt740_044.TotRettPerdCredColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_044.TotRettPerdCredColumn), Value, dt740_044.TotRettPerdCredColumn.ColumnName)
            End Set
        End Property

        End Class

    End Class
