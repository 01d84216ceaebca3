Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_020
    Inherits DataSetBase
    Partial Public Class _740_020Row
        Inherits DataRowBase
#Region "Dichiarazioni private"
        'Dichiarazione variabile di tipo datatable
#End Region
#Region "dichiarazione proprieta'"
        ''' <summary>
        ''' Every accessor in this class dereferences dt740_020, so it must refer to the owning
        ''' _740_020DataTable before any property is read or written. Otherwise the first access
        ''' throws NullReferenceException.
        ''' </summary>
        Public Overloads ReadOnly Property R22_Riten(ByVal bolNegative As Boolean) As Long
            Get
                ' Passes the caller's bolNegative straight to GetFieldlong, while the
                ' parameterless getters in this class always pass False.
                Return GetFieldlong(Me(dt740_020.R22_RitenColumn), dt740_020.R22_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' AddReg = 168
        ''' </summary>
        ''' <value>valore long trattato</value>
        ''' <returns>long</returns>
        ''' <remarks>Proprieta' che consente di accedere al campo  R22_RITA della tabella Destinazione"740_020"</remarks>
        Public Property R22_RITA As Long
            Get
                ' The cell value comes from the row indexer for this column and goes to
                ' GetFieldlong together with the column's own name; keep the two pointing at the
                ' same column when copying this pattern.
                Return GetFieldlong(Me(dt740_020.R22_RITAColumn), dt740_020.R22_RITAColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' All writes in this class go through SetField with the column name, never by
                ' assigning the cell directly, so any handling SetField applies is the same for
                ' every field.
                SetField(Me(dt740_020.R22_RITAColumn), Value, dt740_020.R22_RITAColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload shares its name with the parameterless R22_RITA. A read without an
        ''' argument binds to that one and uses False, so a caller wanting the other handling must
        ''' pass True here.
        ''' </summary>
        Public ReadOnly Property R22_RITA(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_020.R22_RITAColumn), dt740_020.R22_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Gen_AddADeterm = 169
        ''' </summary>
        ''' <value>valore long trattato</value>
        ''' <returns>long</returns>
        ''' <remarks>Proprieta' che consente di accedere al campo  R22_AddReg della tabella Destinazione"740_020"</remarks>
        Public Property R22_AddReg As Long
            Get
                Return GetFieldlong(Me(dt740_020.R22_AddRegColumn), dt740_020.R22_AddRegColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_020.R22_AddRegColumn), Value, dt740_020.R22_AddRegColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R22_AddReg(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_020.R22_AddRegColumn), dt740_020.R22_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' BusIneg3_FFI = 170
        ''' </summary>
        ''' <value>valore long trattato</value>
        ''' <returns>long</returns>
        ''' <remarks>Proprieta' che consente di accedere al campo  R22_Acc della tabella Destinazione"740_020"</remarks>
        Public Property R22_Acc As Long
            Get
                Return GetFieldlong(Me(dt740_020.R22_AccColumn), dt740_020.R22_AccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_020.R22_AccColumn), Value, dt740_020.R22_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R22_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_020.R22_AccColumn), dt740_020.R22_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' BusIneg3_FFC = 171
        ''' </summary>
        ''' <value>valore long trattato</value>
        ''' <returns>long</returns>
        ''' <remarks>Proprieta' che consente di accedere al campo  R22_SaldoAddCom della tabella Destinazione"740_020"</remarks>
        Public Property R22_SaldoAddCom As Long
            Get
                Return GetFieldlong(Me(dt740_020.R22_SaldoAddComColumn), dt740_020.R22_SaldoAddComColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_020.R22_SaldoAddComColumn), Value, dt740_020.R22_SaldoAddComColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R22_SaldoAddCom(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_020.R22_SaldoAddComColumn), dt740_020.R22_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' BusA4_FFI = 172
        ''' </summary>
        ''' <value>valore long trattato</value>
        ''' <returns>long</returns>
        ''' <remarks>Proprieta' che consente di accedere al campo  R22_AccCor della tabella Destinazione"740_020"</remarks>
        Public Property R22_AccCor As Long
            Get
                Return GetFieldlong(Me(dt740_020.R22_AccCorColumn), dt740_020.R22_AccCorColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_020.R22_AccCorColumn), Value, dt740_020.R22_AccCorColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R22_AccCor(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_020.R22_AccCorColumn), dt740_020.R22_AccCorColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' BusA4_CodTra390 = 173
        ''' </summary>
        ''' <value>valore short trattato</value>
        ''' <returns>short</returns>
        ''' <remarks>Proprieta' che consente di accedere al campo  R22_CodTra390 della tabella Destinazione"740_020"</remarks>
        Public Property R22_CodTra390 As Short
            Get
                ' Short fields are read through GetFieldShort, which takes no bolNegative flag, so
                ' these coded and day-count fields have only the one getter.
                Return GetFieldShort(Me(dt740_020.R22_CodTra390Column), dt740_020.R22_CodTra390Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                'controllo sul dominio
                If Not "0|1|2".Contains(Value.ToString) Then
                    ' The check is a substring match on Value.ToString. Only the listed single
                    ' digits pass: 1 gives "1", which is found. 5 is not in the list, 12 gives
                    ' "12" and -1 gives "-1", and neither string occurs in "0|1|2", so all three
                    ' are rejected.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato " & _
                                         "alla colonna R22_CodTra390 della tabella 740_020", _
                                        Value.ToString), , Nothing)
                    ' A rejected value shows a modal message box with only an OK button and the
                    ' application title, then leaves the setter. No exception is raised and
                    ' nothing is written, so the previous cell value stays and the caller cannot
                    ' tell the assignment failed.
                    Exit Property
                End If
                ' Reached only after the domain check has passed, so this column only receives 0,
                ' 1 or 2 through this setter.
                SetField(Me(dt740_020.R22_CodTra390Column), Value, dt740_020.R22_CodTra390Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' BusA4_Tra391 = 174
        ''' </summary>
        ''' <value>valore long trattato</value>
        ''' <returns>long</returns>
        ''' <remarks>Proprieta' che consente di accedere al campo  R22_Tra391 della tabella Destinazione"740_020"</remarks>
        Public Property R22_Tra391 As Long
            Get
                Return GetFieldlong(Me(dt740_020.R22_Tra391Column), dt740_020.R22_Tra391Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_020.R22_Tra391Column), Value, dt740_020.R22_Tra391Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R22_Tra391(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_020.R22_Tra391Column), dt740_020.R22_Tra391Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' BusA4_QuoRedd = 175
        ''' </summary>
        ''' <value>valore long trattato</value>
        ''' <returns>long</returns>
        ''' <remarks>Proprieta' che consente di accedere al campo  R22_QuoReddEse della tabella Destinazione"740_020"</remarks>
        Public Property R22_QuoReddEse As Long
            Get
                Return GetFieldlong(Me(dt740_020.R22_QuoReddEseColumn), dt740_020.R22_QuoReddEseColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_020.R22_QuoReddEseColumn), Value, dt740_020.R22_QuoReddEseColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R22_QuoReddEse(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_020.R22_QuoReddEseColumn), dt740_020.R22_QuoReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Gen_Ese49 = 176
        ''' </summary>
        ''' <value>valore long trattato</value>
        ''' <returns>long</returns>
        ''' <remarks>Proprieta' che consente di accedere al campo  R22_Ese463 della tabella Destinazione"740_020"</remarks>
        Public Property R22_Ese463 As Long
            Get
                Return GetFieldlong(Me(dt740_020.R22_Ese463Column), dt740_020.R22_Ese463Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_020.R22_Ese463Column), Value, dt740_020.R22_Ese463Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R22_Ese463(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_020.R22_Ese463Column), dt740_020.R22_Ese463Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Red_Lav_Esteri_721 = 177
        ''' </summary>
        ''' <value>valore long trattato</value>
        ''' <returns>long</returns>
        ''' <remarks>Proprieta' che consente di accedere al campo  R22_RedLav721 della tabella Destinazione"740_020"</remarks>
        Public Property R22_RedLav721 As Long
            Get
                Return GetFieldlong(Me(dt740_020.R22_RedLav721Column), dt740_020.R22_RedLav721Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_020.R22_RedLav721Column), Value, dt740_020.R22_RedLav721Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R22_RedLav721(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_020.R22_RedLav721Column), dt740_020.R22_RedLav721Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Importo_Bonus_erogato_723 = 178
        ''' </summary>
        ''' <value>valore long trattato</value>
        ''' <returns>long</returns>
        ''' <remarks>Proprieta' che consente di accedere al campo  R22_Bonus723 della tabella Destinazione"740_020"</remarks>
        Public Property R22_Bonus723 As Long
            Get
                Return GetFieldlong(Me(dt740_020.R22_Bonus723Column), dt740_020.R22_Bonus723Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_020.R22_Bonus723Column), Value, dt740_020.R22_Bonus723Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R22_Bonus723(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_020.R22_Bonus723Column), dt740_020.R22_Bonus723Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Gen_CodQuota726 = 179
        ''' </summary>
        ''' <value>valore short trattato</value>
        ''' <returns>short</returns>
        ''' <remarks>Proprieta' che consente di accedere al campo  R22_GGBonus726 della tabella Destinazione"740_020"</remarks>
        Public Property R22_GGBonus726 As Short
            Get
                ' Although the summary calls this a code, there is no domain check here, unlike
                ' R22_CodTra390.
                Return GetFieldShort(Me(dt740_020.R22_GGBonus726Column), dt740_020.R22_GGBonus726Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Any Short, including zero or a negative number, is written as given; no range
                ' limit is applied to this day count.
                SetField(Me(dt740_020.R22_GGBonus726Column), Value, dt740_020.R22_GGBonus726Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Gen_DaCU = 24
        ''' </summary>
        ''' <value>valore string trattato</value>
        ''' <returns>String</returns>
        ''' <remarks>Proprieta' che consente di accedere al campo  R22_DaCU della tabella Destinazione"740_020"</remarks>
        Public Property R22_DaCU As String
            Get
                ' Text fields are read through GetFieldString and carry no bolNegative overload.
                Return GetFieldString(Me(dt740_020.R22_DaCUColumn), dt740_020.R22_DaCUColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' No length or content check is made here; the string is handed to SetField as
                ' given.
                SetField(Me(dt740_020.R22_DaCUColumn), Value, dt740_020.R22_DaCUColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Gen_Tipo_pensione = 180
        ''' </summary>
        ''' <value>valore short trattato</value>
        ''' <returns>short</returns>
        ''' <remarks>Proprieta' che consente di accedere al campo  R23_CodPen della tabella Redditi"740_020"</remarks>
        Public Property R23_CodPen As Short
            Get
                Return GetFieldShort(Me(dt740_020.R23_CodPenColumn), dt740_020.R23_CodPenColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                'controllo sul dominio
                If Not "0|1|2|3|4|7|8|9".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato " & _
                                         "alla colonna R23_CodPen della tabella 740_020", _
                                        Value.ToString), , Nothing)
                    ' On rejection the column keeps its old value and the message box blocks until
                    ' the user closes it, so this setter should not be driven from code that runs
                    ' without a user interface.
                    Exit Property
                End If
                ' Reached only for a code in the allowed list.
                SetField(Me(dt740_020.R23_CodPenColumn), Value, dt740_020.R23_CodPenColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Gen_assenza_tassazione_ordinaria = 181
        ''' </summary>
        ''' <value>valore short trattato</value>
        ''' <returns>short</returns>
        ''' <remarks>Proprieta' che consente di accedere al campo  R23_TfrAssente della tabella Redditi"740_020"</remarks>
        Public Property R23_TfrAssente As Short
            Get
                Return GetFieldShort(Me(dt740_020.R23_TfrAssenteColumn), dt740_020.R23_TfrAssenteColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                'controllo sul dominio
                If Not "0|1|2".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato " & _
                                         "alla colonna R23_TfrAssente della tabella 740_020", _
                                        Value.ToString), , Nothing)
                    Exit Property
                End If
                ' Reached only after the value has passed the 0, 1 or 2 check.
                SetField(Me(dt740_020.R23_TfrAssenteColumn), Value, dt740_020.R23_TfrAssenteColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Gen_Tip_Azz = 29
        ''' </summary>
        ''' <value>valore string trattato</value>
        ''' <returns>String</returns>
        ''' <remarks>Proprieta' che consente di accedere al campo  R23_AzzGG della tabella Redditi"740_020"</remarks>
        Public Property R23_AzzGG As String
            Get
                Return GetFieldString(Me(dt740_020.R23_AzzGGColumn), dt740_020.R23_AzzGGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The string is written without any check against a list of allowed values, unlike
                ' the coded Short fields.
                SetField(Me(dt740_020.R23_AzzGGColumn), Value, dt740_020.R23_AzzGGColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Gen_GG_tot = 182
        ''' </summary>
        ''' <value>valore short trattato</value>
        ''' <returns>short</returns>
        ''' <remarks>Proprieta' che consente di accedere al campo  R23_GGTot della tabella Redditi"740_020"</remarks>
        Public Property R23_GGTot As Short
            Get
                Return GetFieldShort(Me(dt740_020.R23_GGTotColumn), dt740_020.R23_GGTotColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' No range check is made on this day total; any Short value, zero included, is
                ' stored as given.
                SetField(Me(dt740_020.R23_GGTotColumn), Value, dt740_020.R23_GGTotColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Gen_Reddito_fondiario = 183
        ''' </summary>
        ''' <value>valore long trattato</value>
        ''' <returns>long</returns>
        ''' <remarks>Proprieta' che consente di accedere al campo  R23_Redd della tabella Redditi"740_020"</remarks>
        Public Property R23_Redd As Long
            Get
                Return GetFieldlong(Me(dt740_020.R23_ReddColumn), dt740_020.R23_ReddColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_020.R23_ReddColumn), Value, dt740_020.R23_ReddColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like the other amount fields, the parameterless R23_Redd getter always uses False, and
        ''' this overload lets the caller choose.
        ''' </summary>
        Public ReadOnly Property R23_Redd(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_020.R23_ReddColumn), dt740_020.R23_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' ReddEsteri = 184
        ''' </summary>
        ''' <value>valore short trattato</value>
        ''' <returns>short</returns>
        ''' <remarks>Proprieta' che consente di accedere al campo  R23_ReddEsteri della tabella Redditi"740_020"</remarks>
        Public Property R23_ReddEsteri As Short
            Get
                Return GetFieldShort(Me(dt740_020.R23_ReddEsteriColumn), dt740_020.R23_ReddEsteriColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                'controllo sul dominio
                If Not "0|1|2|3|5|6".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato " & _
                                         "alla colonna R23_ReddEsteri della tabella 740_020", _
                                        Value.ToString), , Nothing)
                    ' The write is skipped, not corrected: an invalid code leaves the previous
                    ' stored value in place.
                    Exit Property
                End If
                ' Reached only for one of the six allowed codes.
                SetField(Me(dt740_020.R23_ReddEsteriColumn), Value, dt740_020.R23_ReddEsteriColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Ritenute_nette = 185
        ''' </summary>
        ''' <value>valore long trattato</value>
        ''' <returns>long</returns>
        ''' <remarks>Proprieta' che consente di accedere al campo  R23_Riten della tabella Redditi"740_020"</remarks>
        Public Property R23_Riten As Long
            Get
                Return GetFieldlong(Me(dt740_020.R23_RitenColumn), dt740_020.R23_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_020.R23_RitenColumn), Value, dt740_020.R23_RitenColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The same pattern applies to every amount field in this class: the property without a
        ''' parameter reads with False and writes through SetField, and the read-only overload with
        ''' bolNegative only reads.
        ''' </summary>
        Public ReadOnly Property R23_Riten(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_020.R23_RitenColumn), dt740_020.R23_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Prec_RitA = 186
        ''' </summary>
        ''' <value>valore long trattato</value>
        ''' <returns>long</returns>
        ''' <remarks>Proprieta' che consente di accedere al campo  R23_RITA della tabella Redditi"740_020"</remarks>
        Public Property R23_RITA As Long
            Get
                Return GetFieldlong(Me(dt740_020.R23_RITAColumn), dt740_020.R23_RITAColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_020.R23_RITAColumn), Value, dt740_020.R23_RITAColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R23_RITA(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_020.R23_RITAColumn), dt740_020.R23_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' AddReg = 187
        ''' </summary>
        ''' <value>valore long trattato</value>
        ''' <returns>long</returns>
        ''' <remarks>Proprieta' che consente di accedere al campo  R23_AddReg della tabella Redditi"740_020"</remarks>
        Public Property R23_AddReg As Long
            Get
                Return GetFieldlong(Me(dt740_020.R23_AddRegColumn), dt740_020.R23_AddRegColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_020.R23_AddRegColumn), Value, dt740_020.R23_AddRegColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R23_AddReg(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_020.R23_AddRegColumn), dt740_020.R23_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Acconto_ires = 188
        ''' </summary>
        ''' <value>valore long trattato</value>
        ''' <returns>long</returns>
        ''' <remarks>Proprieta' che consente di accedere al campo  R23_Acc della tabella Redditi"740_020"</remarks>
        Public Property R23_Acc As Long
            Get
                Return GetFieldlong(Me(dt740_020.R23_AccColumn), dt740_020.R23_AccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_020.R23_AccColumn), Value, dt740_020.R23_AccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R23_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_020.R23_AccColumn), dt740_020.R23_AccColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' AddComIRES = 189
        ''' </summary>
        ''' <value>valore long trattato</value>
        ''' <returns>long</returns>
        ''' <remarks>Proprieta' che consente di accedere al campo  R23_SaldoAddCom della tabella Redditi"740_020"</remarks>
        Public Property R23_SaldoAddCom As Long
            Get
                Return GetFieldlong(Me(dt740_020.R23_SaldoAddComColumn), dt740_020.R23_SaldoAddComColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_020.R23_SaldoAddComColumn), Value, dt740_020.R23_SaldoAddComColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property R23_SaldoAddCom(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_020.R23_SaldoAddComColumn), dt740_020.R23_SaldoAddComColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region
    End Class
End Class
