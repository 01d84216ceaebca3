Option Strict Off
Option Explicit On

Partial Public Class ds740_020
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region "CodDef=740_020"
    Partial Public Class _740_020Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region "C4_BarImpostaSost"
        ''' <summary>
        ''' C4_BarImpostaSost
        '''	(Tipo: VarChar MaxLenght:2) - RS43355
        ''' </summary>
        ''' <value>Valore da assegnare</value>
        ''' <returns>Valore della proprietà</returns>
        ''' <remarks>
        ''' Attributo MAPS COBOL: COD-SOSTITUTO-IMPOSTA
        '''  
        '''Codice Utente:
        '''caso non contemplabile 
        ''' </remarks>
        Public Property C4_BarImpostaSost() As String
            Get
                ' The row indexer returns DBNull.Value for an empty cell. GetFieldString receives
                ' that raw value together with the column name and decides what an empty cell
                ' becomes.
                Return Me.GetFieldString(Me(Me.dt740_020.C4_BarImpostaSostColumn), Me.dt740_020.C4_BarImpostaSostColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' SetField gets the current cell value, the new value and the column name. This
                ' setter makes no code check of its own, unlike the R4 code setters further down.
                Me.SetField(Me(Me.dt740_020.C4_BarImpostaSostColumn), value, Me.dt740_020.C4_BarImpostaSostColumn.ColumnName)
            End Set
        End Property
#End Region

#Region "C4_BarAssRequisiti"
        ''' <summary>
        ''' C4_BarAssRequisiti
        '''	(Tipo: VarChar MaxLenght:2) - 
        ''' </summary>
        ''' <value>Valore da assegnare</value>
        ''' <returns>Valore della proprietà</returns>
        ''' <remarks>
        ''' Attributo MAPS COBOL: COD-ASSOGG-ALTRI-REQ
        '''  
        '''Codice Utente:
        '''caso non contemplabile 
        ''' </remarks>
        Public Property C4_BarAssRequisiti() As String
            Get
                ' The two-character length in the summary is not checked on this read path.
                Return Me.GetFieldString(Me(Me.dt740_020.C4_BarAssRequisitiColumn), Me.dt740_020.C4_BarAssRequisitiColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Any string is written through unchanged, because this setter tests no allowed
                ' codes.
                Me.SetField(Me(Me.dt740_020.C4_BarAssRequisitiColumn), value, Me.dt740_020.C4_BarAssRequisitiColumn.ColumnName)
            End Set
        End Property
#End Region

#Region "C4_SommeTassazOrd"
        ''' <summary>
        ''' C4_SommeTassazOrd
        '''	(Tipo: Decimal, Formattazione: {0:n}) - RS43343
        ''' </summary>
        ''' <value>Valore da assegnare</value>
        ''' <returns>Valore della proprietà</returns>
        ''' <remarks>
        ''' Attributo MAPS COBOL: SOMMA-TASSAZIONE-ORD
        ''' </remarks>
        Public Property C4_SommeTassazOrd() As Long
            Get
                ' The parameterless getter always passes False as the sign flag. Callers that need
                ' the other behaviour use the read-only overload below, which reads the same
                ' column.
                Return Me.GetFieldlong(Me(Me.dt740_020.C4_SommeTassazOrdColumn), Me.dt740_020.C4_SommeTassazOrdColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' This parameterless property is the only way to write the amount, because the
                ' overload that takes bolNegative has no setter.
                Me.SetField(Me(Me.dt740_020.C4_SommeTassazOrdColumn), value, Me.dt740_020.C4_SommeTassazOrdColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only overload reads the same column as C4_SommeTassazOrd(). It passes the
        ''' caller's flag to GetFieldlong instead of the fixed False, and every amount pair in this
        ''' row follows the same pattern.
        ''' </summary>
        Public ReadOnly Property C4_SommeTassazOrd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C4_SommeTassazOrdColumn), Me.dt740_020.C4_SommeTassazOrdColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "C4_SommeImpostaSost"
        ''' <summary>
        ''' C4_SommeImpostaSost
        '''	(Tipo: Decimal, Formattazione: {0:n}) - RS43347
        ''' </summary>
        ''' <value>Valore da assegnare</value>
        ''' <returns>Valore della proprietà</returns>
        ''' <remarks>
        ''' Attributo MAPS COBOL: SOMMA-IMPOSTA-SOST
        ''' </remarks>
        Public Property C4_SommeImpostaSost() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C4_SommeImpostaSostColumn), Me.dt740_020.C4_SommeImpostaSostColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_020.C4_SommeImpostaSostColumn), value, Me.dt740_020.C4_SommeImpostaSostColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C4_SommeImpostaSost(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C4_SommeImpostaSostColumn), Me.dt740_020.C4_SommeImpostaSostColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "C4_Debito"
        ''' <summary>
        ''' C4_Debito
        '''	(Tipo: Decimal, Formattazione: {0:n}) - RS43344
        ''' </summary>
        ''' <value>Valore da assegnare</value>
        ''' <returns>Valore della proprietà</returns>
        ''' <remarks>
        ''' Attributo MAPS COBOL: DEBITO-C4
        ''' </remarks>
        Public Property C4_Debito() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C4_DebitoColumn), Me.dt740_020.C4_DebitoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_020.C4_DebitoColumn), value, Me.dt740_020.C4_DebitoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C4_Debito(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C4_DebitoColumn), Me.dt740_020.C4_DebitoColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "C4_Eccedenza"
        ''' <summary>
        ''' C4_Eccedenza
        '''	(Tipo: Decimal, Formattazione: {0:n}) - RS43345
        ''' </summary>
        ''' <value>Valore da assegnare</value>
        ''' <returns>Valore della proprietà</returns>
        ''' <remarks>
        ''' Attributo MAPS COBOL: ECCEDENZA-C4
        ''' </remarks>
        Public Property C4_Eccedenza() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C4_EccedenzaColumn), Me.dt740_020.C4_EccedenzaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_020.C4_EccedenzaColumn), value, Me.dt740_020.C4_EccedenzaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C4_Eccedenza(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C4_EccedenzaColumn), Me.dt740_020.C4_EccedenzaColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "C4_TotTassazOrd"
        ''' <summary>
        ''' C4_TotTassazOrd
        '''	(Tipo: Decimal, Formattazione: {0:n2}) - RS43348
        ''' </summary>
        ''' <value>Valore da assegnare</value>
        ''' <returns>Valore della proprietà</returns>
        ''' <remarks>
        ''' Attributo MAPS COBOL: TOT-TASSAZ-ORD
        ''' </remarks>
        Public Property C4_TotTassazOrd() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C4_TotTassazOrdColumn), Me.dt740_020.C4_TotTassazOrdColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_020.C4_TotTassazOrdColumn), value, Me.dt740_020.C4_TotTassazOrdColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C4_TotTassazOrd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C4_TotTassazOrdColumn), Me.dt740_020.C4_TotTassazOrdColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "C4_TotImpostaSost"
        ''' <summary>
        ''' C4_TotImpostaSost
        '''	(Tipo: Decimal, Formattazione: {0:n2}) - RS43349
        ''' </summary>
        ''' <value>Valore da assegnare</value>
        ''' <returns>Valore della proprietà</returns>
        ''' <remarks>
        ''' Attributo MAPS COBOL: TOT-IMPOSTA-SOST
        ''' </remarks>
        Public Property C4_TotImpostaSost() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C4_TotImpostaSostColumn), Me.dt740_020.C4_TotImpostaSostColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_020.C4_TotImpostaSostColumn), value, Me.dt740_020.C4_TotImpostaSostColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C4_TotImpostaSost(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C4_TotImpostaSostColumn), Me.dt740_020.C4_TotImpostaSostColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "C4_TotRitenute"
        ''' <summary>
        ''' C4_TotRitenute
        '''	(Tipo: Decimal, Formattazione: {0:n2}) - RS43350
        ''' </summary>
        ''' <value>Valore da assegnare</value>
        ''' <returns>Valore della proprietà</returns>
        ''' <remarks>
        ''' Attributo MAPS COBOL: TOT-RITENUTE
        ''' </remarks>
        Public Property C4_TotRitenute() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C4_TotRitenuteColumn), Me.dt740_020.C4_TotRitenuteColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_020.C4_TotRitenuteColumn), value, Me.dt740_020.C4_TotRitenuteColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C4_TotRitenute(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C4_TotRitenuteColumn), Me.dt740_020.C4_TotRitenuteColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "C4_SomImpSost"
        ''' <summary>
        ''' C4_SomImpSost
        '''	(Tipo: Decimal, Formattazione: {0:n2}) - RS43345
        ''' </summary>
        ''' <value>Valore da assegnare</value>
        ''' <returns>Valore della proprietà</returns>
        ''' <remarks>
        ''' Attributo MAPS COBOL: SOMMA-IMP-SOST
        ''' </remarks>
        Public Property C4_SomImpSost() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C4_SomImpSostColumn), Me.dt740_020.C4_SomImpSostColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_020.C4_SomImpSostColumn), value, Me.dt740_020.C4_SomImpSostColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C4_SomImpSost(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C4_SomImpSostColumn), Me.dt740_020.C4_SomImpSostColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "C4_TotBenefitCod1"
        ''' <summary>
        ''' C4_TotBenefitCod1
        '''	(Tipo: Decimal, Formattazione: {0:n}) - RS43351
        ''' </summary>
        ''' <value>Valore da assegnare</value>
        ''' <returns>Valore della proprietà</returns>
        ''' <remarks>
        ''' Attributo MAPS COBOL: TOT-BENEFICIO-DET1
        ''' </remarks>
        Public Property C4_TotBenefitCod1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C4_TotBenefitCod1Column), Me.dt740_020.C4_TotBenefitCod1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_020.C4_TotBenefitCod1Column), value, Me.dt740_020.C4_TotBenefitCod1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C4_TotBenefitCod1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C4_TotBenefitCod1Column), Me.dt740_020.C4_TotBenefitCod1Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "C4_TotBenefitCod2"
        ''' <summary>
        ''' C4_TotBenefitCod2
        '''	(Tipo: Decimal, Formattazione: {0:n}) - RS43353
        ''' </summary>
        ''' <value>Valore da assegnare</value>
        ''' <returns>Valore della proprietà</returns>
        ''' <remarks>
        ''' Attributo MAPS COBOL: TOT-BENEFICIO-DET2
        ''' </remarks>
        Public Property C4_TotBenefitCod2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C4_TotBenefitCod2Column), Me.dt740_020.C4_TotBenefitCod2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_020.C4_TotBenefitCod2Column), value, Me.dt740_020.C4_TotBenefitCod2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C4_TotBenefitCod2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C4_TotBenefitCod2Column), Me.dt740_020.C4_TotBenefitCod2Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "C4_BenefitOrdCod1"
        ''' <summary>
        ''' C4_BenefitOrdCod1
        '''	(Tipo: Decimal, Formattazione: {0:n}) - RS43356
        ''' </summary>
        ''' <value>Valore da assegnare</value>
        ''' <returns>Valore della proprietà</returns>
        ''' <remarks>
        ''' Attributo MAPS COBOL: BENEFICIO-COD1
        ''' </remarks>
        Public Property C4_BenefitOrdCod1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C4_BenefitOrdCod1Column), Me.dt740_020.C4_BenefitOrdCod1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_020.C4_BenefitOrdCod1Column), value, Me.dt740_020.C4_BenefitOrdCod1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C4_BenefitOrdCod1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C4_BenefitOrdCod1Column), Me.dt740_020.C4_BenefitOrdCod1Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "C4_BenefitOrdCod2"
        ''' <summary>
        ''' C4_BenefitOrdCod2
        '''	(Tipo: Decimal, Formattazione: {0:n}) - RS43357
        ''' </summary>
        ''' <value>Valore da assegnare</value>
        ''' <returns>Valore della proprietà</returns>
        ''' <remarks>
        ''' Attributo MAPS COBOL: BENEFICIO-COD2
        ''' </remarks>
        Public Property C4_BenefitOrdCod2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C4_BenefitOrdCod2Column), Me.dt740_020.C4_BenefitOrdCod2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_020.C4_BenefitOrdCod2Column), value, Me.dt740_020.C4_BenefitOrdCod2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C4_BenefitOrdCod2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C4_BenefitOrdCod2Column), Me.dt740_020.C4_BenefitOrdCod2Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "C4_TotPremio"
        ''' <summary>
        ''' C4_TotPremio
        '''	(Tipo: Decimal, Formattazione: {0:n}) - RS44200
        ''' </summary>
        ''' <value>Valore da assegnare</value>
        ''' <returns>Valore della proprietà</returns>
        ''' <remarks>
        ''' Attributo MAPS COBOL: TOT-PREMIO
        ''' </remarks>
        Public Property C4_TotPremio() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C4_TotPremioColumn), Me.dt740_020.C4_TotPremioColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_020.C4_TotPremioColumn), value, Me.dt740_020.C4_TotPremioColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C4_TotPremio(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.C4_TotPremioColumn), Me.dt740_020.C4_TotPremioColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "NumInsUltRighiC4"
        ''' <summary>
        ''' NumInsUltRighiC4
        ''' (Tipo:Short)	
        ''' </summary>
        Public Property NumInsUltRighiC4() As Short
            Get
                ' No allowed-code list applies here, so any Short, including zero or a negative
                ' value, is written.
                Return Me.GetFieldShort(Me(Me.dt740_020.NumInsUltRighiC4Column), Me.dt740_020.NumInsUltRighiC4Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt740_020.NumInsUltRighiC4Column), value, Me.dt740_020.NumInsUltRighiC4Column.ColumnName)
            End Set
        End Property

#End Region

#Region "R4_CodPen"
        ''' <summary>
        ''' R4_CodPen
        '''	(Tipo: Short) - RS44201
        ''' </summary>
        ''' <value>Valore da assegnare</value>
        ''' <returns>Valore della proprietà</returns>
        ''' <remarks>
        ''' Attributo MAPS COBOL: R4-COD-PENSIONATO
        '''  
        '''Codice Utente:
        '''caso non contemplabile 
        ''' </remarks>
        Public Property R4_CodPen() As Short
            Get
                ' The getter returns the stored value without checking it against the allowed
                ' codes. A value that reached the cell without going through this setter, such as
                ' data loaded into the table, comes back as it is.
                Return Me.GetFieldShort(Me(Me.dt740_020.R4_CodPenColumn), Me.dt740_020.R4_CodPenColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Contains is a substring test on the text of the value. A Short's text holds only
                ' digits and possibly a minus sign, never "|", so only the single listed digits
                ' can match. For example, 5, 6 and -1 are refused, and 12 is refused because "12"
                ' never occurs in the list.
                If Not "0|1|2|3|4|7|8|9".Contains(value.ToString()) Then
                    ' For a refused value a modal message box is shown and the setter returns
                    ' normally. The cell keeps its previous value, and the caller gets no
                    ' exception or return value saying the write was dropped.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R4_CodPen della tabella 740_020", value.ToString()))
                Else
                    ' This line is reached only for one of the digits 0, 1, 2, 3, 4, 7, 8 or 9.
                    Me.SetField(Me(Me.dt740_020.R4_CodPenColumn), value, Me.dt740_020.R4_CodPenColumn.ColumnName)
                End If
            End Set
        End Property

#End Region

#Region "R4_TfrAssente"
        ''' <summary>
        ''' R4_TfrAssente
        '''	(Tipo: Short) - RS44202
        ''' </summary>
        ''' <value>Valore da assegnare</value>
        ''' <returns>Valore della proprietà</returns>
        ''' <remarks>
        ''' Attributo MAPS COBOL: R4-TFR-ASSENTE
        '''  
        '''Codice Utente:
        '''caso non contemplabile 
        ''' </remarks>
        Public Property R4_TfrAssente() As Short
            Get
                ' As with R4_CodPen, the getter does not recheck the stored value against the
                ' allowed codes.
                Return Me.GetFieldShort(Me(Me.dt740_020.R4_TfrAssenteColumn), Me.dt740_020.R4_TfrAssenteColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Only 0, 1 and 2 pass this check. Under the same substring rule, 3, 10 and -1 are
                ' refused.
                If Not "0|1|2".Contains(value.ToString()) Then
                    ' The outcome matches R4_CodPen: the message is shown, the cell is unchanged
                    ' and no exception is raised.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R4_TfrAssente della tabella 740_020", value.ToString()))
                Else
                    Me.SetField(Me(Me.dt740_020.R4_TfrAssenteColumn), value, Me.dt740_020.R4_TfrAssenteColumn.ColumnName)
                End If
            End Set
        End Property

#End Region

#Region "R4_AzzGG"
        ''' <summary>
        ''' R4_AzzGG
        '''	(Tipo: VarChar MaxLenght:4) - RS44203
        ''' </summary>
        ''' <value>Valore da assegnare</value>
        ''' <returns>Valore della proprietà</returns>
        ''' <remarks>
        ''' Attributo MAPS COBOL: R4-AZZ-GIORNI
        '''  
        '''Codice Utente:
        '''caso non contemplabile 
        ''' </remarks>
        Public Property R4_AzzGG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_020.R4_AzzGGColumn), Me.dt740_020.R4_AzzGGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The four-character length in the summary is not enforced here, so the string is
                ' handed to SetField as given.
                Me.SetField(Me(Me.dt740_020.R4_AzzGGColumn), value, Me.dt740_020.R4_AzzGGColumn.ColumnName)
            End Set
        End Property

#End Region

#Region "R4_GGTot"
        ''' <summary>
        ''' R4_GGTot
        '''	(Tipo: Short) - RS44204
        ''' </summary>
        ''' <value>Valore da assegnare</value>
        ''' <returns>Valore della proprietà</returns>
        ''' <remarks>
        ''' Attributo MAPS COBOL: R4-GIORNI-TOTALI
        '''  
        '''Codice Utente:
        '''caso non contemplabile 
        ''' </remarks>
        Public Property R4_GGTot() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_020.R4_GGTotColumn), Me.dt740_020.R4_GGTotColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Any Short is accepted for the day total, including zero and negative values,
                ' because there is no range or code check.
                Me.SetField(Me(Me.dt740_020.R4_GGTotColumn), value, Me.dt740_020.R4_GGTotColumn.ColumnName)
            End Set
        End Property

#End Region

#Region "R4_Redd"
        ''' <summary>
        ''' R4_Redd
        '''	(Tipo: Decimal, Formattazione: {0:n2}) - RS44205
        ''' </summary>
        ''' <value>Valore da assegnare</value>
        ''' <returns>Valore della proprietà</returns>
        ''' <remarks>
        ''' Attributo MAPS COBOL: R4-REDDITO
        '''  
        '''Codice Utente:
        '''caso non contemplabile 
        ''' </remarks>
        Public Property R4_Redd() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R4_ReddColumn), Me.dt740_020.R4_ReddColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_020.R4_ReddColumn), value, Me.dt740_020.R4_ReddColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag handling matches C4_SommeTassazOrd(bolNegative): the read uses the same column
        ''' and the caller's flag replaces the fixed False.
        ''' </summary>
        Public ReadOnly Property R4_Redd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R4_ReddColumn), Me.dt740_020.R4_ReddColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "R4_ReddEsteri"
        ''' <summary>
        ''' R4_ReddEsteri
        '''	(Tipo: Short) - RS44207
        ''' </summary>
        ''' <value>Valore da assegnare</value>
        ''' <returns>Valore della proprietà</returns>
        ''' <remarks>
        ''' Attributo MAPS COBOL: R4-REDD-ESTERO
        '''  
        '''Codice Utente:
        '''caso non contemplabile 
        ''' </remarks>
        Public Property R4_ReddEsteri() As Short
            Get
                ' The getter returns whatever is stored, even a code that the setter below would
                ' refuse.
                Return Me.GetFieldShort(Me(Me.dt740_020.R4_ReddEsteriColumn), Me.dt740_020.R4_ReddEsteriColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The allowed codes are 0, 1, 2, 3, 5 and 6. The digit 4 is missing from the list
                ' and is refused, as are 7 and above and every negative value.
                If Not "0|1|2|3|5|6".Contains(value.ToString()) Then
                    ' A refused value leaves the cell unchanged and only shows the message, with
                    ' no exception thrown.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R4_ReddEsteri della tabella 740_020", value.ToString()))
                Else
                    ' This line is reached only for one of the six listed digits.
                    Me.SetField(Me(Me.dt740_020.R4_ReddEsteriColumn), value, Me.dt740_020.R4_ReddEsteriColumn.ColumnName)
                End If
            End Set
        End Property

#End Region

#Region "R4_Riten"
        ''' <summary>
        ''' R4_Riten
        '''	(Tipo: Decimal, Formattazione: {0:n2}) - RS44208
        ''' </summary>
        ''' <value>Valore da assegnare</value>
        ''' <returns>Valore della proprietà</returns>
        ''' <remarks>
        ''' Attributo MAPS COBOL: R4-RITENUTE
        '''  
        '''Codice Utente:
        '''caso non contemplabile 
        ''' </remarks>
        Public Property R4_Riten() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R4_RitenColumn), Me.dt740_020.R4_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_020.R4_RitenColumn), value, Me.dt740_020.R4_RitenColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R4_Riten(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R4_RitenColumn), Me.dt740_020.R4_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "R4_RITA"
        ''' <summary>
        ''' R4_RITA
        '''	(Tipo: Decimal, Formattazione: {0:n}) - RS44426
        ''' </summary>
        ''' <value>Valore da assegnare</value>
        ''' <returns>Valore della proprietà</returns>
        ''' <remarks>
        ''' Attributo MAPS COBOL: R4-RITA
        '''  
        '''Codice Utente:
        '''caso non contemplabile 
        ''' </remarks>
        Public Property R4_RITA() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R4_RITAColumn), Me.dt740_020.R4_RITAColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt740_020.R4_RITAColumn), value, Me.dt740_020.R4_RITAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property R4_RITA(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_020.R4_RITAColumn), Me.dt740_020.R4_RITAColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

    End Class
#End Region

End Class
