' Extends the typed row of the 740_620 table with strongly typed properties, one per column, that
' read through the DataRowBase helpers GetFieldlong, GetFieldShort and GetFieldString and write
' through the generic SetField. Each access finds the cell with Me.Item, using a column object
' taken from dt740_620, and also passes that column's name to the helper. Long columns come in
' pairs: a read/write property whose getter always passes False as the helper's third argument,
' and a read-only overload that passes a caller-supplied bolNegative flag instead. The three
' AltriDati setters are the only ones that check a value before storing it.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds740_620
    Inherits DataSetBase

    Partial Public Class _740_620Row
        Inherits DataRowBase

        ''' <summary>
        ''' Default read/write view of the C7_AddReg cell. The getter hands False to GetFieldlong,
        ''' so it returns the same as C7_AddReg(False). The setter stores any Long without a range
        ''' check.
        ''' </summary>
        Public Property C7_AddReg() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.C7_AddRegColumn), dt740_620.C7_AddRegColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(dt740_620.C7_AddRegColumn), value, dt740_620.C7_AddRegColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overloading by parameter lets a caller choose the bolNegative flag that reaches
        ''' GetFieldlong. How the flag changes the returned number is decided inside that helper.
        ''' There is no setter, so writes must go through the parameterless C7_AddReg.
        ''' </summary>
        Public ReadOnly Property C7_AddReg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.C7_AddRegColumn), dt740_620.C7_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pair pattern as C7_AddReg, bound to the C7_AccontoColumn. When adding a column,
        ''' copy the whole pair and change every column reference in both getters and the setter, or
        ''' one view will read a different cell.
        ''' </summary>
        Public Property C7_Acconto() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.C7_AccontoColumn), dt740_620.C7_AccontoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(dt740_620.C7_AccontoColumn), value, dt740_620.C7_AccontoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C7_Acconto(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.C7_AccontoColumn), dt740_620.C7_AccontoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read/write view of C7_SaldoAddCom with the flag fixed to False. The bolNegative overload
        ''' follows it.
        ''' </summary>
        Public Property C7_SaldoAddCom() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.C7_SaldoAddComColumn), dt740_620.C7_SaldoAddComColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(dt740_620.C7_SaldoAddComColumn), value, dt740_620.C7_SaldoAddComColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C7_SaldoAddCom(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.C7_SaldoAddComColumn), dt740_620.C7_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last Long pair of the C7 group. The C8 group below repeats the same AddReg, Acconto,
        ''' SaldoAddCom and AccontoCor pairs, each bound to its own C8 column.
        ''' </summary>
        Public Property C7_AccontoCor() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.C7_AccontoCorColumn), dt740_620.C7_AccontoCorColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(dt740_620.C7_AccontoCorColumn), value, dt740_620.C7_AccontoCorColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C7_AccontoCor(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.C7_AccontoCorColumn), dt740_620.C7_AccontoCorColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String column: GetFieldString takes no flag, so there is no bolNegative overload. The
        ''' setter passes the string to SetField without any length or content check.
        ''' </summary>
        Public Property C8_AssCon() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_620.C8_AssConColumn), dt740_620.C8_AssConColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(dt740_620.C8_AssConColumn), value, dt740_620.C8_AssConColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read/write view of C8_Redd with the flag fixed to False. The overload after it forwards
        ''' the caller's bolNegative instead.
        ''' </summary>
        Public Property C8_Redd() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.C8_ReddColumn), dt740_620.C8_ReddColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(dt740_620.C8_ReddColumn), value, dt740_620.C8_ReddColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C8_Redd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.C8_ReddColumn), dt740_620.C8_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short column tied to a combo. The getter uses GetFieldShort, which takes no flag, so
        ''' there is no overload. Only the setter enforces the allowed values.
        ''' </summary>
        Public Property C8_AltriDati() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dt740_620.C8_AltriDatiColumn), dt740_620.C8_AltriDatiColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Checks whether the decimal text of the value appears as a substring of "0|1|5".
                ' Because the pattern never has two digits side by side, only the one-character
                ' texts "0", "1" and "5" can match. For example, 5 gives "5" and is stored, 15
                ' gives "15" and is rejected, and -1 gives "-1" and is rejected. Any new allowed
                ' value with two or more digits would also need a new pattern string.
                If ("0|1|5".Contains(value.ToString())) Then
                    Me.SetField(Of Short)(Me.Item(dt740_620.C8_AltriDatiColumn), value, dt740_620.C8_AltriDatiColumn.ColumnName)
                Else
                    ' A rejected value is reported only through a modal message box. The cell
                    ' keeps its previous content and no exception reaches the caller, so code that
                    ' sets this property cannot tell from the call alone whether the write took
                    ' effect.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna C8_AltriDati della tabella 740_620", value.ToString()))
                End If
            End Set
        End Property

        ''' <summary>
        ''' C8_Riten follows the Long pair pattern, with the flag fixed to False here and chosen by
        ''' the caller in the overload below.
        ''' </summary>
        Public Property C8_Riten() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.C8_RitenColumn), dt740_620.C8_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(dt740_620.C8_RitenColumn), value, dt740_620.C8_RitenColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C8_Riten(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.C8_RitenColumn), dt740_620.C8_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' C8_AddReg begins the C8 group's copy of the C7 pairs. Each getter reads its own C8
        ''' column, so changing a C7 column does not change these.
        ''' </summary>
        Public Property C8_AddReg() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.C8_AddRegColumn), dt740_620.C8_AddRegColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(dt740_620.C8_AddRegColumn), value, dt740_620.C8_AddRegColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C8_AddReg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.C8_AddRegColumn), dt740_620.C8_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read/write view of C8_Acconto, with False sent as the bolNegative argument.
        ''' </summary>
        Public Property C8_Acconto() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.C8_AccontoColumn), dt740_620.C8_AccontoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(dt740_620.C8_AccontoColumn), value, dt740_620.C8_AccontoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C8_Acconto(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.C8_AccontoColumn), dt740_620.C8_AccontoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read/write view of C8_SaldoAddCom. As in every Long setter here, any Long value is
        ''' written unchanged.
        ''' </summary>
        Public Property C8_SaldoAddCom() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.C8_SaldoAddComColumn), dt740_620.C8_SaldoAddComColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(dt740_620.C8_SaldoAddComColumn), value, dt740_620.C8_SaldoAddComColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C8_SaldoAddCom(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.C8_SaldoAddComColumn), dt740_620.C8_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last pair of the C8 group. C8B below repeats the C8 layout column for column, from
        ''' AssCon through AccontoCor.
        ''' </summary>
        Public Property C8_AccontoCor() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.C8_AccontoCorColumn), dt740_620.C8_AccontoCorColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(dt740_620.C8_AccontoCorColumn), value, dt740_620.C8_AccontoCorColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C8_AccontoCor(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.C8_AccontoCorColumn), dt740_620.C8_AccontoCorColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' First member of the C8B group, a string column written without a check, like C8_AssCon.
        ''' </summary>
        Public Property C8B_AssCon() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_620.C8B_AssConColumn), dt740_620.C8B_AssConColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(dt740_620.C8B_AssConColumn), value, dt740_620.C8B_AssConColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' C8B_Redd follows the same read/write plus bolNegative-overload pattern as C8_Redd, but
        ''' is bound to the C8B column.
        ''' </summary>
        Public Property C8B_Redd() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.C8B_ReddColumn), dt740_620.C8B_ReddColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(dt740_620.C8B_ReddColumn), value, dt740_620.C8B_ReddColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C8B_Redd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.C8B_ReddColumn), dt740_620.C8B_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' C8B copy of the combo-backed Short column, read without a flag and checked only on
        ''' write.
        ''' </summary>
        Public Property C8B_AltriDati() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dt740_620.C8B_AltriDatiColumn), dt740_620.C8B_AltriDatiColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Applies the same one-digit test as C8_AltriDati, so only 0, 1 and 5 reach
                ' SetField. The allowed set is written out separately in each AltriDati setter, so
                ' a change to it must be repeated in all three.
                If ("0|1|5".Contains(value.ToString())) Then
                    Me.SetField(Of Short)(Me.Item(dt740_620.C8B_AltriDatiColumn), value, dt740_620.C8B_AltriDatiColumn.ColumnName)
                Else
                    ' The message text names C8B_AltriDati literally, so renaming the column does
                    ' not update the message. As with C8, a rejected write leaves the old value in
                    ' place without raising an error.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna C8B_AltriDati della tabella 740_620", value.ToString()))
                End If
            End Set
        End Property

        ''' <summary>
        ''' C8B_Riten has both the fixed-False form and the bolNegative overload below it.
        ''' </summary>
        Public Property C8B_Riten() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.C8B_RitenColumn), dt740_620.C8B_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(dt740_620.C8B_RitenColumn), value, dt740_620.C8B_RitenColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C8B_Riten(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.C8B_RitenColumn), dt740_620.C8B_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Start of the C8B Long pairs that mirror C8_AddReg, C8_Acconto, C8_SaldoAddCom and
        ''' C8_AccontoCor.
        ''' </summary>
        Public Property C8B_AddReg() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.C8B_AddRegColumn), dt740_620.C8B_AddRegColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(dt740_620.C8B_AddRegColumn), value, dt740_620.C8B_AddRegColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C8B_AddReg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.C8B_AddRegColumn), dt740_620.C8B_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read/write view of C8B_Acconto, with the read-only overload after it.
        ''' </summary>
        Public Property C8B_Acconto() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.C8B_AccontoColumn), dt740_620.C8B_AccontoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(dt740_620.C8B_AccontoColumn), value, dt740_620.C8B_AccontoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C8B_Acconto(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.C8B_AccontoColumn), dt740_620.C8B_AccontoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read/write view of C8B_SaldoAddCom, with the read-only overload after it.
        ''' </summary>
        Public Property C8B_SaldoAddCom() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.C8B_SaldoAddComColumn), dt740_620.C8B_SaldoAddComColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(dt740_620.C8B_SaldoAddComColumn), value, dt740_620.C8B_SaldoAddComColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C8B_SaldoAddCom(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.C8B_SaldoAddComColumn), dt740_620.C8B_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last pair of the C8B group. The C8C group below covers AssCon, Redd, AltriDati and
        ''' Riten.
        ''' </summary>
        Public Property C8B_AccontoCor() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.C8B_AccontoCorColumn), dt740_620.C8B_AccontoCorColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(dt740_620.C8B_AccontoCorColumn), value, dt740_620.C8B_AccontoCorColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C8B_AccontoCor(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.C8B_AccontoCorColumn), dt740_620.C8B_AccontoCorColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String column of the C8C group. It is passed through to SetField without a check, like
        ''' the other AssCon properties.
        ''' </summary>
        Public Property C8C_AssCon() As String
            Get
                Return Me.GetFieldString(Me.Item(dt740_620.C8C_AssConColumn), dt740_620.C8C_AssConColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(dt740_620.C8C_AssConColumn), value, dt740_620.C8C_AssConColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' C8C_Redd pairs a fixed-False read/write view with the bolNegative overload that follows.
        ''' </summary>
        Public Property C8C_Redd() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.C8C_ReddColumn), dt740_620.C8C_ReddColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(dt740_620.C8C_ReddColumn), value, dt740_620.C8C_ReddColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C8C_Redd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.C8C_ReddColumn), dt740_620.C8C_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Third combo-backed Short column. It uses the same read path and the same write check as
        ''' the C8 and C8B versions.
        ''' </summary>
        Public Property C8C_AltriDati() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dt740_620.C8C_AltriDatiColumn), dt740_620.C8C_AltriDatiColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Same one-digit test: only 0, 1 and 5 are stored.
                If ("0|1|5".Contains(value.ToString())) Then
                    Me.SetField(Of Short)(Me.Item(dt740_620.C8C_AltriDatiColumn), value, dt740_620.C8C_AltriDatiColumn.ColumnName)
                Else
                    ' The rejection message names C8C_AltriDati, and the column keeps its previous
                    ' value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna C8C_AltriDati della tabella 740_620", value.ToString()))
                End If
            End Set
        End Property

        ''' <summary>
        ''' Unlike C8_Riten and C8B_Riten, C8C_Riten has only the parameterless form, so every read
        ''' of it passes False to GetFieldlong. A caller needing another flag value would have to
        ''' add the overload, following the other pairs.
        ''' </summary>
        Public Property C8C_Riten() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt740_620.C8C_RitenColumn), dt740_620.C8C_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(dt740_620.C8C_RitenColumn), value, dt740_620.C8C_RitenColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
