''' -----------------------------------------------------------------------------
''' Project	 : Bridator.daltadex.Base.Serv_Persistenza
''' Class	 : ds740_620
''' -----------------------------------------------------------------------------
''' <summary>
''' Dataset che gestira' la tabella
''' </summary>
''' <remarks>
''' </remarks>
''' <history>
'''   Date - Description
''' 11/10/2006 : Generato l'11/10/2006 - versione 1.0
''' </history>
''' -----------------------------------------------------------------------------
Partial Public Class ds740_620
    Inherits Framework.Base.Serv_DefBase.DataSetBase

#Region "private class dt740_620Row"

    Partial Public Class _740_620Row
        Inherits Framework.Base.Serv_DefBase.DataRowBase

#Region "variables..."
#End Region

#Region "properties..."
        ''' <summary>
        ''' Imposta o determina il valore del campo corrispondente alla colonna: "R23_RedLav721" della tabella 740_620
        ''' </summary> 
        Public Property R23_RedLav721() As Long
            Get
                ' The parameterless getter always passes False as the last argument. The overload
                ' that takes bolNegative reads the same column and differs only in letting the
                ' caller choose that flag.
                Return GetFieldlong(Me(dt740_620.R23_RedLav721Column), dt740_620.R23_RedLav721Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter writes any Long as given. No range or sign check is made here, and
                ' the same holds for the other Long setters in this row.
                SetField(Me(dt740_620.R23_RedLav721Column), value, dt740_620.R23_RedLav721Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Determina il valore del campo corrispondente alla colonna: "R23_RedLav721" della tabella 740_620
        ''' </summary> 
        Public ReadOnly Property R23_RedLav721(ByVal bolNegative As Boolean) As Long
            Get
                ' This overload has no setter, so writes always go through the parameterless
                ' property.
                Return GetFieldlong(Me(dt740_620.R23_RedLav721Column), dt740_620.R23_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Imposta o determina il valore del campo corrispondente alla colonna: "R23_Bonus723" della tabella 740_620
        ''' </summary> 
        Public Property R23_Bonus723() As Long
            Get
                Return GetFieldlong(Me(dt740_620.R23_Bonus723Column), dt740_620.R23_Bonus723Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_620.R23_Bonus723Column), value, dt740_620.R23_Bonus723Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Determina il valore del campo corrispondente alla colonna: "R23_Bonus723" della tabella 740_620
        ''' </summary> 
        Public ReadOnly Property R23_Bonus723(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_620.R23_Bonus723Column), dt740_620.R23_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Imposta o determina il valore del campo corrispondente alla colonna: "R23_GGBonus726" della tabella 740_620
        ''' </summary> 
        Public Property R23_GGBonus726() As Short
            Get
                ' Short columns are read without the bolNegative argument that the Long getters
                ' take, so neither getter variant exists for them.
                Return GetFieldShort(Me(dt740_620.R23_GGBonus726Column), dt740_620.R23_GGBonus726Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' No range check is made on this day count. Any Short, including zero or a
                ' negative number, is stored.
                SetField(Me(dt740_620.R23_GGBonus726Column), value, dt740_620.R23_GGBonus726Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Imposta o determina il valore del campo corrispondente alla colonna: "R23_DaCU" della tabella 740_620
        ''' </summary> 
        Public Property R23_DaCU() As String
            Get
                ' String columns are passed to SetField unchanged. This class does not trim them
                ' or check their length.
                Return GetFieldString(Me(dt740_620.R23_DaCUColumn), dt740_620.R23_DaCUColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_620.R23_DaCUColumn), value, dt740_620.R23_DaCUColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Imposta o determina il valore del campo corrispondente alla colonna: "R24_CodPen" della tabella 740_620
        ''' </summary> 
        Public Property R24_CodPen() As Short
            Get
                Return GetFieldShort(Me(dt740_620.R24_CodPenColumn), dt740_620.R24_CodPenColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The allowed codes are tested with a substring search on the pipe-separated list.
                ' This matches exact codes only because every listed code is a single digit. For
                ' example, 5 becomes "5", which is not in the list, so it is rejected, and -1
                ' becomes "-1", which is also rejected. If a multi-digit code is ever added to the
                ' list, its individual digits would also match as substrings.
                If "0|1|2|3|4|7|8|9".Contains(value.ToString) = False Then
                    ' A rejected code shows a modal message with the value and writes nothing. The
                    ' field keeps its previous value and no exception is raised, so the caller
                    ' cannot tell from the setter that the write was refused.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R24_CodPen della tabella 740_620", value.ToString))
                Else
                    ' This line is only reached for one of the codes 0, 1, 2, 3, 4, 7, 8 or 9.
                    SetField(Me(dt740_620.R24_CodPenColumn), value, dt740_620.R24_CodPenColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Imposta o determina il valore del campo corrispondente alla colonna: "R24_TfrAssente" della tabella 740_620
        ''' </summary> 
        Public Property R24_TfrAssente() As Short
            Get
                Return GetFieldShort(Me(dt740_620.R24_TfrAssenteColumn), dt740_620.R24_TfrAssenteColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Only 0, 1 and 2 are accepted here. For example, 3 gives "3", which is not in
                ' "0|1|2", so the message is shown and the column is left as it was.
                If "0|1|2".Contains(value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R24_TfrAssente della tabella 740_620", value.ToString))
                Else
                    ' This line is only reached for 0, 1 or 2.
                    SetField(Me(dt740_620.R24_TfrAssenteColumn), value, dt740_620.R24_TfrAssenteColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Imposta o determina il valore del campo corrispondente alla colonna: "R24_AzzGG" della tabella 740_620
        ''' </summary> 
        Public Property R24_AzzGG() As String
            Get
                Return GetFieldString(Me(dt740_620.R24_AzzGGColumn), dt740_620.R24_AzzGGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_620.R24_AzzGGColumn), value, dt740_620.R24_AzzGGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Imposta o determina il valore del campo corrispondente alla colonna: "R24_GGTot" della tabella 740_620
        ''' </summary> 
        Public Property R24_GGTot() As Short
            Get
                Return GetFieldShort(Me(dt740_620.R24_GGTotColumn), dt740_620.R24_GGTotColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' No range check is made on this day count. Any Short, including zero or a
                ' negative number, is stored.
                SetField(Me(dt740_620.R24_GGTotColumn), value, dt740_620.R24_GGTotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Imposta o determina il valore del campo corrispondente alla colonna: "R24_Redd" della tabella 740_620
        ''' </summary> 
        Public Property R24_Redd() As Long
            Get
                Return GetFieldlong(Me(dt740_620.R24_ReddColumn), dt740_620.R24_ReddColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_620.R24_ReddColumn), value, dt740_620.R24_ReddColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Determina il valore del campo corrispondente alla colonna: "R24_Redd" della tabella 740_620
        ''' </summary> 
        Public ReadOnly Property R24_Redd(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_620.R24_ReddColumn), dt740_620.R24_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Imposta o determina il valore del campo corrispondente alla colonna: "R24_ReddEsteri" della tabella 740_620
        ''' </summary> 
        Public Property R24_ReddEsteri() As Short
            Get
                Return GetFieldShort(Me(dt740_620.R24_ReddEsteriColumn), dt740_620.R24_ReddEsteriColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The list has no 4, so 4 is rejected while 5 and 6 are accepted. Like the other
                ' code checks, this relies on every allowed code being a single digit.
                If "0|1|2|3|5|6".Contains(value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R24_ReddEsteri della tabella 740_620", value.ToString))
                Else
                    ' This line is only reached for 0, 1, 2, 3, 5 or 6.
                    SetField(Me(dt740_620.R24_ReddEsteriColumn), value, dt740_620.R24_ReddEsteriColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Imposta o determina il valore del campo corrispondente alla colonna: "R24_Riten" della tabella 740_620
        ''' </summary> 
        Public Property R24_Riten() As Long
            Get
                Return GetFieldlong(Me(dt740_620.R24_RitenColumn), dt740_620.R24_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_620.R24_RitenColumn), value, dt740_620.R24_RitenColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Determina il valore del campo corrispondente alla colonna: "R24_Riten" della tabella 740_620
        ''' </summary> 
        Public ReadOnly Property R24_Riten(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_620.R24_RitenColumn), dt740_620.R24_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Imposta o determina il valore del campo corrispondente alla colonna: "R24_RITA" della tabella 740_620
        ''' </summary> 
        Public Property R24_RITA() As Long
            Get
                Return GetFieldlong(Me(dt740_620.R24_RITAColumn), dt740_620.R24_RITAColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_620.R24_RITAColumn), value, dt740_620.R24_RITAColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Determina il valore del campo corrispondente alla colonna: "R24_RITA" della tabella 740_620
        ''' </summary> 
        Public ReadOnly Property R24_RITA(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_620.R24_RITAColumn), dt740_620.R24_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Imposta o determina il valore del campo corrispondente alla colonna: "R24_AddReg" della tabella 740_620
        ''' </summary> 
        Public Property R24_AddReg() As Long
            Get
                Return GetFieldlong(Me(dt740_620.R24_AddRegColumn), dt740_620.R24_AddRegColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_620.R24_AddRegColumn), value, dt740_620.R24_AddRegColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Determina il valore del campo corrispondente alla colonna: "R24_AddReg" della tabella 740_620
        ''' </summary> 
        Public ReadOnly Property R24_AddReg(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_620.R24_AddRegColumn), dt740_620.R24_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Imposta o determina il valore del campo corrispondente alla colonna: "R24_Acc" della tabella 740_620
        ''' </summary> 
        Public Property R24_Acc() As Long
            Get
                Return GetFieldlong(Me(dt740_620.R24_AccColumn), dt740_620.R24_AccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_620.R24_AccColumn), value, dt740_620.R24_AccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Determina il valore del campo corrispondente alla colonna: "R24_Acc" della tabella 740_620
        ''' </summary> 
        Public ReadOnly Property R24_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_620.R24_AccColumn), dt740_620.R24_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Imposta o determina il valore del campo corrispondente alla colonna: "R24_SaldoAddCom" della tabella 740_620
        ''' </summary> 
        Public Property R24_SaldoAddCom() As Long
            Get
                Return GetFieldlong(Me(dt740_620.R24_SaldoAddComColumn), dt740_620.R24_SaldoAddComColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_620.R24_SaldoAddComColumn), value, dt740_620.R24_SaldoAddComColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Determina il valore del campo corrispondente alla colonna: "R24_SaldoAddCom" della tabella 740_620
        ''' </summary> 
        Public ReadOnly Property R24_SaldoAddCom(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_620.R24_SaldoAddComColumn), dt740_620.R24_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Imposta o determina il valore del campo corrispondente alla colonna: "R24_AccCor" della tabella 740_620
        ''' </summary> 
        Public Property R24_AccCor() As Long
            Get
                Return GetFieldlong(Me(dt740_620.R24_AccCorColumn), dt740_620.R24_AccCorColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_620.R24_AccCorColumn), value, dt740_620.R24_AccCorColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Determina il valore del campo corrispondente alla colonna: "R24_AccCor" della tabella 740_620
        ''' </summary> 
        Public ReadOnly Property R24_AccCor(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_620.R24_AccCorColumn), dt740_620.R24_AccCorColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Imposta o determina il valore del campo corrispondente alla colonna: "R24_CodTra390" della tabella 740_620
        ''' </summary> 
        Public Property R24_CodTra390() As Short
            Get
                Return GetFieldShort(Me(dt740_620.R24_CodTra390Column), dt740_620.R24_CodTra390Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Unlike the CodPen, TfrAssente and ReddEsteri setters, this coded column has no
                ' allowed-values check here, so any Short is written.
                SetField(Me(dt740_620.R24_CodTra390Column), value, dt740_620.R24_CodTra390Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Imposta o determina il valore del campo corrispondente alla colonna: "R24_Tra391" della tabella 740_620
        ''' </summary> 
        Public Property R24_Tra391() As Long
            Get
                Return GetFieldlong(Me(dt740_620.R24_Tra391Column), dt740_620.R24_Tra391Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_620.R24_Tra391Column), value, dt740_620.R24_Tra391Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Determina il valore del campo corrispondente alla colonna: "R24_Tra391" della tabella 740_620
        ''' </summary> 
        Public ReadOnly Property R24_Tra391(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_620.R24_Tra391Column), dt740_620.R24_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Imposta o determina il valore del campo corrispondente alla colonna: "R24_QuoReddEse" della tabella 740_620
        ''' </summary> 
        Public Property R24_QuoReddEse() As Long
            Get
                Return GetFieldlong(Me(dt740_620.R24_QuoReddEseColumn), dt740_620.R24_QuoReddEseColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_620.R24_QuoReddEseColumn), value, dt740_620.R24_QuoReddEseColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Determina il valore del campo corrispondente alla colonna: "R24_QuoReddEse" della tabella 740_620
        ''' </summary> 
        Public ReadOnly Property R24_QuoReddEse(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_620.R24_QuoReddEseColumn), dt740_620.R24_QuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Imposta o determina il valore del campo corrispondente alla colonna: "R24_Ese463" della tabella 740_620
        ''' </summary> 
        Public Property R24_Ese463() As Long
            Get
                Return GetFieldlong(Me(dt740_620.R24_Ese463Column), dt740_620.R24_Ese463Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_620.R24_Ese463Column), value, dt740_620.R24_Ese463Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Determina il valore del campo corrispondente alla colonna: "R24_Ese463" della tabella 740_620
        ''' </summary> 
        Public ReadOnly Property R24_Ese463(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_620.R24_Ese463Column), dt740_620.R24_Ese463Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Imposta o determina il valore del campo corrispondente alla colonna: "R24_RedLav721" della tabella 740_620
        ''' </summary> 
        Public Property R24_RedLav721() As Long
            Get
                Return GetFieldlong(Me(dt740_620.R24_RedLav721Column), dt740_620.R24_RedLav721Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_620.R24_RedLav721Column), value, dt740_620.R24_RedLav721Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Determina il valore del campo corrispondente alla colonna: "R24_RedLav721" della tabella 740_620
        ''' </summary> 
        Public ReadOnly Property R24_RedLav721(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_620.R24_RedLav721Column), dt740_620.R24_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Imposta o determina il valore del campo corrispondente alla colonna: "R24_Bonus723" della tabella 740_620
        ''' </summary> 
        Public Property R24_Bonus723() As Long
            Get
                Return GetFieldlong(Me(dt740_620.R24_Bonus723Column), dt740_620.R24_Bonus723Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_620.R24_Bonus723Column), value, dt740_620.R24_Bonus723Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Determina il valore del campo corrispondente alla colonna: "R24_Bonus723" della tabella 740_620
        ''' </summary> 
        Public ReadOnly Property R24_Bonus723(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_620.R24_Bonus723Column), dt740_620.R24_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Imposta o determina il valore del campo corrispondente alla colonna: "R24_GGBonus726" della tabella 740_620
        ''' </summary> 
        Public Property R24_GGBonus726() As Short
            Get
                Return GetFieldShort(Me(dt740_620.R24_GGBonus726Column), dt740_620.R24_GGBonus726Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' No range check is made on this day count. Any Short, including zero or a
                ' negative number, is stored.
                SetField(Me(dt740_620.R24_GGBonus726Column), value, dt740_620.R24_GGBonus726Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Imposta o determina il valore del campo corrispondente alla colonna: "R24_DaCU" della tabella 740_620
        ''' </summary> 
        Public Property R24_DaCU() As String
            Get
                Return GetFieldString(Me(dt740_620.R24_DaCUColumn), dt740_620.R24_DaCUColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt740_620.R24_DaCUColumn), value, dt740_620.R24_DaCUColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Imposta o determina il valore del campo corrispondente alla colonna: "R25_CodPen" della tabella 740_620
        ''' </summary> 
        Public Property R25_CodPen() As Short
            Get
                Return GetFieldShort(Me(dt740_620.R25_CodPenColumn), dt740_620.R25_CodPenColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' This is the same literal list as in R24_CodPen, held separately. A change to the
                ' allowed codes in one setter is not applied to the other.
                If "0|1|2|3|4|7|8|9".Contains(value.ToString) = False Then
                    ' As with R24_CodPen, a rejected code only shows the message. Nothing is
                    ' written, the previous value stays and no exception is raised.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R25_CodPen della tabella 740_620", value.ToString))
                Else
                    SetField(Me(dt740_620.R25_CodPenColumn), value, dt740_620.R25_CodPenColumn.ColumnName)
                End If
            End Set
        End Property
#End Region
    End Class
#End Region

End Class
