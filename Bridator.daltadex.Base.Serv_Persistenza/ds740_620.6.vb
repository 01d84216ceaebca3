' Gives the row of table 740_620 named, typed properties for the section 9 and section 10 fields,
' each reading or writing one column through helpers inherited from DataRowBase. A read takes the
' raw value from the row indexer and passes it, with the column name, to GetFieldlong,
' GetFieldShort or GetFieldString. A write hands the new value and the column name to SetField(Of
' T). Each Long column also gets a read-only indexed overload that forwards a caller-supplied
' bolNegative flag in place of the fixed False used by the plain getter. Three Short setters in
' section 10 check the value against a pipe-separated list of allowed codes and store nothing
' outside it.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_620
    Inherits DataSetBase

    Partial Public Class _740_620Row
        Inherits DataRowBase

#Region "Sezione 9 fondo pensione esistente dal 2007"
#Region "Redditi esteri"

#Region "Addizionale comunale"
        'Saldo  non negativo
        Public Property R9_SaldoAddCom() As Long
            Get
                ' The row indexer returns the stored value as Object, so the helper is called with
                ' Of Object. The column name travels alongside it for the helper's use. The plain
                ' getter always passes False as the last argument, so a caller who wants the other
                ' setting must use the indexed overload below.
                Return GetFieldlong(Of Object)(Me(dt740_620.R9_SaldoAddComColumn), dt740_620.R9_SaldoAddComColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The value and column name go straight to SetField(Of Long); the setter does no
                ' work of its own before that call.
                SetField(Of Long)(Me(dt740_620.R9_SaldoAddComColumn), value, dt740_620.R9_SaldoAddComColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload has the same name as the property above, escaped in brackets, and reads
        ''' the same column. It passes the caller's bolNegative through, so R9_SaldoAddCom(False)
        ''' returns exactly what the parameterless getter returns. Being ReadOnly it has no setter,
        ''' so writes always go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property [R9_SaldoAddCom](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt740_620.R9_SaldoAddComColumn), dt740_620.R9_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property
        'Accantonata in sospensione  non negativo
        Public Property R9_AccCor() As Long
            Get
                ' Same pattern as the saldo pair: the fixed False here, and the caller's flag in
                ' the overload below.
                Return GetFieldlong(Of Object)(Me(dt740_620.R9_AccCorColumn), dt740_620.R9_AccCorColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt740_620.R9_AccCorColumn), value, dt740_620.R9_AccCorColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Indexed read of the same column as R9_AccCor; only the bolNegative argument differs from
        ''' the plain getter.
        ''' </summary>
        Public ReadOnly Property [R9_AccCor](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt740_620.R9_AccCorColumn), dt740_620.R9_AccCorColumn.ColumnName, bolNegative)
            End Get
        End Property
        'Codice comune autonomia
        Public Property R9_CodTra390() As Short
            Get
                ' GetFieldShort takes no flag, so Short columns such as this one have no indexed
                ' overload.
                Return GetFieldShort(Of Object)(Me(dt740_620.R9_CodTra390Column), dt740_620.R9_CodTra390Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Unlike the coded section 10 fields, this Short setter accepts any value without
                ' a list check.
                SetField(Of Short)(Me(dt740_620.R9_CodTra390Column), value, dt740_620.R9_CodTra390Column.ColumnName)
            End Set
        End Property
        'Somme trattenute ... non negativo
        Public Property R9_Tra391() As Long
            Get
                ' Reads R9_Tra391 with the flag fixed to False, as every plain Long getter in this
                ' class does.
                Return GetFieldlong(Of Object)(Me(dt740_620.R9_Tra391Column), dt740_620.R9_Tra391Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt740_620.R9_Tra391Column), value, dt740_620.R9_Tra391Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload forwarding bolNegative for the same column.
        ''' </summary>
        Public ReadOnly Property [R9_Tra391](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt740_620.R9_Tra391Column), dt740_620.R9_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property
        'Quota di 1/6 di reddito di lavoro dipendente prestato all'estero  non negativo
        Public Property R9_QuoReddEse() As Long
            Get
                ' Stores the quota directly as given; the one-sixth share is not computed here, so
                ' the caller must supply the already derived amount.
                Return GetFieldlong(Of Object)(Me(dt740_620.R9_QuoReddEseColumn), dt740_620.R9_QuoReddEseColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt740_620.R9_QuoReddEseColumn), value, dt740_620.R9_QuoReddEseColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload forwarding bolNegative for the quota column.
        ''' </summary>
        Public ReadOnly Property [R9_QuoReddEse](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt740_620.R9_QuoReddEseColumn), dt740_620.R9_QuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property
        'Crediti estero imp sost.vo
        Public Property R9_Ese463() As Long
            Get
                ' Plain read with the flag fixed to False.
                Return GetFieldlong(Of Object)(Me(dt740_620.R9_Ese463Column), dt740_620.R9_Ese463Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt740_620.R9_Ese463Column), value, dt740_620.R9_Ese463Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [R9_Ese463](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt740_620.R9_Ese463Column), dt740_620.R9_Ese463Column.ColumnName, bolNegative)
            End Get
        End Property
        'Reddito di lavoro dipendente prodotto all'estero - Sezione 2 rigo 10  non negativo
        Public Property R9_RedLav721() As Long
            Get
                ' Plain read with the flag fixed to False.
                Return GetFieldlong(Of Object)(Me(dt740_620.R9_RedLav721Column), dt740_620.R9_RedLav721Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt740_620.R9_RedLav721Column), value, dt740_620.R9_RedLav721Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [R9_RedLav721](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt740_620.R9_RedLav721Column), dt740_620.R9_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property
        'Bonus credito lavoro dipendente prodotto all'estero  non negativo
        Public Property R9_Bonus723() As Long
            Get
                ' Plain read with the flag fixed to False.
                Return GetFieldlong(Of Object)(Me(dt740_620.R9_Bonus723Column), dt740_620.R9_Bonus723Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt740_620.R9_Bonus723Column), value, dt740_620.R9_Bonus723Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [R9_Bonus723](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt740_620.R9_Bonus723Column), dt740_620.R9_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property
        'Giorni go bonus
        Public Property R9_GGBonus726() As Short
            Get
                ' Short column read with no flag, like R9_CodTra390.
                Return GetFieldShort(Of Object)(Me(dt740_620.R9_GGBonus726Column), dt740_620.R9_GGBonus726Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Of Short)(Me(dt740_620.R9_GGBonus726Column), value, dt740_620.R9_GGBonus726Column.ColumnName)
            End Set
        End Property
        'DACU / dATore di lavoro di CUi al rigo precedente
        Public Property R9_DaCU() As String
            Get
                ' String columns go through GetFieldString, which also takes no flag, so this
                ' property has no indexed overload.
                Return GetFieldString(Of Object)(Me(dt740_620.R9_DaCUColumn), dt740_620.R9_DaCUColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt740_620.R9_DaCUColumn), value, dt740_620.R9_DaCUColumn.ColumnName)
            End Set
        End Property
#End Region

#End Region
#End Region
#Region "Sezione 10 Riduzione fondo soggetto ad imposta sostituiva"
        'Conribuzione aziendale
        'Codice agevolazione conribuzione aziendale
        Public Property R10_CodPen() As Short
            Get
                Return GetFieldShort(Of Object)(Me(dt740_620.R10_CodPenColumn), dt740_620.R10_CodPenColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The allowed codes are checked with String.Contains on the pipe-joined list,
                ' which is a substring search. Value 4 gives "4", which is found, so it is stored;
                ' value 5 gives "5", which is not found. Value 10 gives "10", which never appears
                ' because every second character is a pipe. So only the single-digit codes listed
                ' pass, and any negative value fails because "-" is absent.
                If "0|1|2|3|4|7|8|9".Contains(value.ToString) = False Then
                    ' On a rejected value the setter shows a modal message box naming the value
                    ' and column, then returns without calling SetField. The column keeps whatever
                    ' it held before, and no exception reaches the caller, so code that needs to
                    ' know whether the write happened must read the property back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R10_CodPen della tabella 740_620", value.ToString))
                Else
                    ' Reached only for a listed code; the value is then stored like any other
                    ' Short field.
                    SetField(Of Short)(Me(dt740_620.R10_CodPenColumn), value, dt740_620.R10_CodPenColumn.ColumnName)
                End If
            End Set
        End Property
        'Codice trasferimento assente
        Public Property R10_TfrAssente() As Short
            Get
                Return GetFieldShort(Of Object)(Me(dt740_620.R10_TfrAssenteColumn), dt740_620.R10_TfrAssenteColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Same substring test with the shorter list 0|1|2: a value of 2 is stored, while 3
                ' shows the message and leaves the column unchanged.
                If "0|1|2".Contains(value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R10_TfrAssente della tabella 740_620", value.ToString))
                Else
                    ' Only the codes 0, 1 and 2 reach this write.
                    SetField(Of Short)(Me(dt740_620.R10_TfrAssenteColumn), value, dt740_620.R10_TfrAssenteColumn.ColumnName)
                End If
            End Set
        End Property
        'Giorni ag
        Public Property R10_AzzGG() As String
            Get
                ' This day field is held as a String, while R10_GGTot beside it is Short, and the
                ' setter writes the text as given without checking its format.
                Return GetFieldString(Of Object)(Me(dt740_620.R10_AzzGGColumn), dt740_620.R10_AzzGGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt740_620.R10_AzzGGColumn), value, dt740_620.R10_AzzGGColumn.ColumnName)
            End Set
        End Property
        'Giorni tot
        Public Property R10_GGTot() As Short
            Get
                Return GetFieldShort(Of Object)(Me(dt740_620.R10_GGTotColumn), dt740_620.R10_GGTotColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' No range check: any Short, including zero or a negative count, is passed to
                ' SetField.
                SetField(Of Short)(Me(dt740_620.R10_GGTotColumn), value, dt740_620.R10_GGTotColumn.ColumnName)
            End Set
        End Property
        'Reddito 
        Public Property R10_Redd() As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt740_620.R10_ReddColumn), dt740_620.R10_ReddColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt740_620.R10_ReddColumn), value, dt740_620.R10_ReddColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Indexed overload for R10_Redd forwarding the caller's bolNegative.
        ''' </summary>
        Public ReadOnly Property [R10_Redd](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt740_620.R10_ReddColumn), dt740_620.R10_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property
        ' Redditi esteri
        Public Property R10_ReddEsteri() As Short
            Get
                Return GetFieldShort(Of Object)(Me(dt740_620.R10_ReddEsteriColumn), dt740_620.R10_ReddEsteriColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Allowed codes are 0, 1, 2, 3, 5 and 6, so 4 and 7 are both rejected by the same
                ' single-digit substring rule as R10_CodPen.
                If "0|1|2|3|5|6".Contains(value.ToString) = False Then
                    ' Rejection behaves as in R10_CodPen: a message, no write, no exception.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R10_ReddEsteri della tabella 740_620", value.ToString))
                Else
                    ' Only the listed codes are stored.
                    SetField(Of Short)(Me(dt740_620.R10_ReddEsteriColumn), value, dt740_620.R10_ReddEsteriColumn.ColumnName)
                End If
            End Set
        End Property
        'Ritenute pagate dal contribuente 
        Public Property R10_Riten() As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt740_620.R10_RitenColumn), dt740_620.R10_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt740_620.R10_RitenColumn), value, dt740_620.R10_RitenColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload forwarding bolNegative for the ritenute column.
        ''' </summary>
        Public ReadOnly Property [R10_Riten](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt740_620.R10_RitenColumn), dt740_620.R10_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property
        'Rita 
        Public Property R10_RITA() As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt740_620.R10_RITAColumn), dt740_620.R10_RITAColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt740_620.R10_RITAColumn), value, dt740_620.R10_RITAColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload forwarding bolNegative for the RITA column.
        ''' </summary>
        Public ReadOnly Property [R10_RITA](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt740_620.R10_RITAColumn), dt740_620.R10_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property
        'Addizionale regionale acc.» (rigo 320 Comodb) 
        Public Property R10_AddReg() As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt740_620.R10_AddRegColumn), dt740_620.R10_AddRegColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt740_620.R10_AddRegColumn), value, dt740_620.R10_AddRegColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload forwarding bolNegative for the regional surcharge column.
        ''' </summary>
        Public ReadOnly Property [R10_AddReg](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt740_620.R10_AddRegColumn), dt740_620.R10_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property
        'Accantonata in sospensione 
        Public Property R10_Acc() As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt740_620.R10_AccColumn), dt740_620.R10_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt740_620.R10_AccColumn), value, dt740_620.R10_AccColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload forwarding bolNegative for R10_Acc, a column separate from R10_AccCor below.
        ''' </summary>
        Public ReadOnly Property [R10_Acc](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt740_620.R10_AccColumn), dt740_620.R10_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
#Region "Addizionale comunale"
        'Saldo  non negativo
        Public Property R10_SaldoAddCom() As Long
            Get
                ' Section 10 repeats the section 9 municipal surcharge fields with R10_ names.
                ' Each one maps to its own column, so writing R10_SaldoAddCom leaves
                ' R9_SaldoAddCom untouched.
                Return GetFieldlong(Of Object)(Me(dt740_620.R10_SaldoAddComColumn), dt740_620.R10_SaldoAddComColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt740_620.R10_SaldoAddComColumn), value, dt740_620.R10_SaldoAddComColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload forwarding bolNegative for the section 10 saldo.
        ''' </summary>
        Public ReadOnly Property [R10_SaldoAddCom](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt740_620.R10_SaldoAddComColumn), dt740_620.R10_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property
        'Accantonata in sospensione  non negativo
        Public Property R10_AccCor() As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt740_620.R10_AccCorColumn), dt740_620.R10_AccCorColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt740_620.R10_AccCorColumn), value, dt740_620.R10_AccCorColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload forwarding bolNegative for R10_AccCor.
        ''' </summary>
        Public ReadOnly Property [R10_AccCor](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt740_620.R10_AccCorColumn), dt740_620.R10_AccCorColumn.ColumnName, bolNegative)
            End Get
        End Property
        'Codice comune autonomia
        Public Property R10_CodTra390() As Short
            Get
                ' Short code read and written with no list check, matching its section 9
                ' counterpart.
                Return GetFieldShort(Of Object)(Me(dt740_620.R10_CodTra390Column), dt740_620.R10_CodTra390Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Of Short)(Me(dt740_620.R10_CodTra390Column), value, dt740_620.R10_CodTra390Column.ColumnName)
            End Set
        End Property
        'Somme trattenute ... non negativo
        Public Property R10_Tra391() As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt740_620.R10_Tra391Column), dt740_620.R10_Tra391Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt740_620.R10_Tra391Column), value, dt740_620.R10_Tra391Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload forwarding bolNegative for R10_Tra391.
        ''' </summary>
        Public ReadOnly Property [R10_Tra391](ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Of Object)(Me(dt740_620.R10_Tra391Column), dt740_620.R10_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property
        'Quota di 1/6 di reddito di lavoro dipendente prestato all'estero  non negativo
        Public Property R10_QuoReddEse() As Long
            Get
                ' As in section 9, the quota is stored as supplied and not derived here.
                Return GetFieldlong(Of Object)(Me(dt740_620.R10_QuoReddEseColumn), dt740_620.R10_QuoReddEseColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Of Long)(Me(dt740_620.R10_QuoReddEseColumn), value, dt740_620.R10_QuoReddEseColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property [R10_QuoReddEse](ByVal bolNegative As Boolean) As Long
            Get
                ' The last overload in the class follows the same shape: same column, caller's
                ' flag, no setter.
                Return GetFieldlong(Of Object)(Me(dt740_620.R10_QuoReddEseColumn), dt740_620.R10_QuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#End Region

    End Class

End Class
