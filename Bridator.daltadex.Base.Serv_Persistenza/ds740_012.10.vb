Imports Bridator.Framework.Base.Serv_ApplicazioneBase
Imports Bridator.Framework.Base.Serv_DefBase
Imports Bridator.Framework.Base.Serv_Persistenza

''' <summary>
'''Classe che rappresenta il DataSet {ds740_012}.
'''</summary>
'''<remarks>Dataset che gestisce seq C</remarks>
Partial Public Class ds740_012
Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _740_012Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region "Proprietà tabella 740_012"

        ''' <summary>
        '''Cod Utilizzo RMX VII
        '''</summary>
        Public Property UtiCreQuaRMXVII() As System.Int16
            Get
                Return GetFieldShort(Me(dt740_012.UtiCreQuaRMXVIIColumn), dt740_012.UtiCreQuaRMXVIIColumn.ColumnName)
            End Get
            Set(value As System.Int16)
                ' Allowed codes for this column are 0 through 6. Contains is a substring test on
                ' the pipe-separated list. Every entry is one digit, so only 0..6 pass, and a
                ' value such as 10 or -1 is rejected because its text never appears in the list.
                Dim validValues As String = "0|1|2|3|4|5|6"
                If Not validValues.Contains(value.ToString) Then
                    ' A rejected value shows a modal message naming the column and then leaves the
                    ' setter without writing. The stored code keeps its previous value and no
                    ' exception reaches the caller.
                    MsgBox($"Il valore {value.ToString()} non e' un valore ammesso nel combo associato alla colonna UtiCreQuaRMXVII della tabella 740_012")
                    Exit Property
                End If
                ' Reached only for an allowed code, so the column never receives a value outside
                ' the list above.
                SetField(Me(dt740_012.UtiCreQuaRMXVIIColumn), value, dt740_012.UtiCreQuaRMXVIIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        '''Cod Utilizzo RMX VIII Parte E (x part time >= 30 anno precedente)
        '''</summary>
        Public Property UtiCreIVIE() As System.Int16
            Get
                Return GetFieldShort(Me(dt740_012.UtiCreIVIEColumn), dt740_012.UtiCreIVIEColumn.ColumnName)
            End Get
            Set(value As System.Int16)
                ' Same 0..6 list and substring test as UtiCreQuaRMXVII. Keep the list in step with
                ' the combo that offers these codes, or the user is told a combo choice is not
                ' allowed.
                Dim validValues As String = "0|1|2|3|4|5|6"
                If Not validValues.Contains(value.ToString) Then
                    MsgBox($"Il valore {value.ToString()} non e' un valore ammesso nel combo associato alla colonna UtiCreIVIE della tabella 740_012")
                    Exit Property
                End If
                SetField(Me(dt740_012.UtiCreIVIEColumn), value, dt740_012.UtiCreIVIEColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        '''Cod Utilizzo RMX VIII Parte AFE -  contratto solidarità part time oltre 25 persone (domina ricerca)
        '''</summary>
        Public Property UtiCreIVAFE() As System.Int16
            Get
                Return GetFieldShort(Me(dt740_012.UtiCreIVAFEColumn), dt740_012.UtiCreIVAFEColumn.ColumnName)
            End Get
            Set(value As System.Int16)
                ' Codes 0..6 as in UtiCreQuaRMXVII. A rejected value is reported and not stored.
                Dim validValues As String = "0|1|2|3|4|5|6"
                If Not validValues.Contains(value.ToString) Then
                    MsgBox($"Il valore {value.ToString()} non e' un valore ammesso nel combo associato alla colonna UtiCreIVAFE della tabella 740_012")
                    Exit Property
                End If
                SetField(Me(dt740_012.UtiCreIVAFEColumn), value, dt740_012.UtiCreIVAFEColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        '''Utilizzo del credito di imposta 05 opzioni fiscali
        '''</summary>
        Public Property UtiCreCripto() As System.Int16
            Get
                Return GetFieldShort(Me(dt740_012.UtiCreCriptoColumn), dt740_012.UtiCreCriptoColumn.ColumnName)
            End Get
            Set(value As System.Int16)
                ' Codes 0..6 as in UtiCreQuaRMXVII. A rejected value is reported and not stored.
                Dim validValues As String = "0|1|2|3|4|5|6"
                If Not validValues.Contains(value.ToString) Then
                    MsgBox($"Il valore {value.ToString()} non e' un valore ammesso nel combo associato alla colonna UtiCreCripto della tabella 740_012")
                    Exit Property
                End If
                SetField(Me(dt740_012.UtiCreCriptoColumn), value, dt740_012.UtiCreCriptoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        '''Utilizzo del credito di imposta per i contratti di solidarietà stipulati ai sensi dell'articoloart. 21
        '''</summary>
        Public Property UtiCreContrMin() As System.Int16
            Get
                Return GetFieldShort(Me(dt740_012.UtiCreContrMinColumn), dt740_012.UtiCreContrMinColumn.ColumnName)
            End Get
            Set(value As System.Int16)
                ' Codes 0..6 as in UtiCreQuaRMXVII. A rejected value is reported and not stored.
                Dim validValues As String = "0|1|2|3|4|5|6"
                If Not validValues.Contains(value.ToString) Then
                    MsgBox($"Il valore {value.ToString()} non e' un valore ammesso nel combo associato alla colonna UtiCreContrMin della tabella 740_012")
                    Exit Property
                End If
                SetField(Me(dt740_012.UtiCreContrMinColumn), value, dt740_012.UtiCreContrMinColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        '''Cod Utilizzo RMX_VII_Q - contratto solidarietà difensivi - nuovi 30% (VECCHI 50%))
        '''</summary>
        Public Property UtiCreQuaRQ() As System.Int16
            Get
                Return GetFieldShort(Me(dt740_012.UtiCreQuaRQColumn), dt740_012.UtiCreQuaRQColumn.ColumnName)
            End Get
            Set(value As System.Int16)
                ' Codes 0..6 as in UtiCreQuaRMXVII. A rejected value is reported and not stored.
                Dim validValues As String = "0|1|2|3|4|5|6"
                If Not validValues.Contains(value.ToString) Then
                    MsgBox($"Il valore {value.ToString()} non e' un valore ammesso nel combo associato alla colonna UtiCreQuaRQ della tabella 740_012")
                    Exit Property
                End If
                SetField(Me(dt740_012.UtiCreQuaRQColumn), value, dt740_012.UtiCreQuaRQColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        '''Cod Utilizzo Altri - Cum lavoro rischio e altri utilizzi =1
        '''</summary>
        Public Property UtiCreAltri_I() As System.Int16
            Get
                Return GetFieldShort(Me(dt740_012.UtiCreAltri_IColumn), dt740_012.UtiCreAltri_IColumn.ColumnName)
            End Get
            Set(value As System.Int16)
                ' Narrower range: only 0..4 are accepted here. For example 5, which the columns
                ' above accept, is reported and the old code is kept.
                Dim validValues As String = "0|1|2|3|4"
                If Not validValues.Contains(value.ToString) Then
                    MsgBox($"Il valore {value.ToString()} non e' un valore ammesso nel combo associato alla colonna UtiCreAltri_I della tabella 740_012")
                    Exit Property
                End If
                SetField(Me(dt740_012.UtiCreAltri_IColumn), value, dt740_012.UtiCreAltri_IColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        '''Cod Utilizzo Altri - Cum lavoro rifare e altri utilizzi =3 Solo accessorio
        '''</summary>
        Public Property UtiCreAltri_III() As System.Int16
            Get
                Return GetFieldShort(Me(dt740_012.UtiCreAltri_IIIColumn), dt740_012.UtiCreAltri_IIIColumn.ColumnName)
            End Get
            Set(value As System.Int16)
                ' Narrower still: only 0..3 are accepted. For example 4, accepted by
                ' UtiCreAltri_I, is reported and not stored.
                Dim validValues As String = "0|1|2|3"
                If Not validValues.Contains(value.ToString) Then
                    MsgBox($"Il valore {value.ToString()} non e' un valore ammesso nel combo associato alla colonna UtiCreAltri_III della tabella 740_012")
                    Exit Property
                End If
                SetField(Me(dt740_012.UtiCreAltri_IIIColumn), value, dt740_012.UtiCreAltri_IIIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        '''Indica se NON occorre rifare il prospetto F24 per compensazioni successive al 1° maggio 2024
        '''</summary>
        Public Property ModCompInt() As System.Int16
            Get
                Return GetFieldShort(Me(dt740_012.ModCompIntColumn), dt740_012.ModCompIntColumn.ColumnName)
            End Get
            Set(value As System.Int16)
                ' Only 0, 1 or 2 are accepted. Any other value is reported and the column keeps
                ' its previous value.
                Dim validValues As String = "0|1|2"
                If Not validValues.Contains(value.ToString) Then
                    MsgBox($"Il valore {value.ToString()} non e' un valore ammesso nel combo associato alla colonna ModCompInt della tabella 740_012")
                    Exit Property
                End If
                SetField(Me(dt740_012.ModCompIntColumn), value, dt740_012.ModCompIntColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        '''Indicare se inviare il prospetto con quove formule
        '''</summary>
        Public Property Calc_Vers() As System.Int16
            Get
                Return GetFieldShort(Me(dt740_012.Calc_VersColumn), dt740_012.Calc_VersColumn.ColumnName)
            End Get
            Set(value As System.Int16)
                ' Only 0, 1 or 2 are accepted, with the same report-and-keep behaviour as the
                ' other code columns.
                Dim validValues As String = "0|1|2"
                If Not validValues.Contains(value.ToString) Then
                    MsgBox($"Il valore {value.ToString()} non e' un valore ammesso nel combo associato alla colonna Calc_Vers della tabella 740_012")
                    Exit Property
                End If
                SetField(Me(dt740_012.Calc_VersColumn), value, dt740_012.Calc_VersColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        '''Crediti di imposta c 510/514 + c515 + c517 - Totale crediti da riportare oppure altri utilizzi
        '''</summary>
        Public Property TotCreF24_RX() As System.Decimal
            Get
                ' The parameterless getter always passes False for GetFieldDec's bolNegative
                ' argument. The overload below lets the caller pass True.
                Return GetFieldDec(Me(dt740_012.TotCreF24_RXColumn), dt740_012.TotCreF24_RXColumn.ColumnName, False)
            End Get
            Set(value As System.Decimal)
                ' Unlike the code columns, amounts are written with no range check, so zero and
                ' negative amounts are stored exactly as given.
                SetField(Me(dt740_012.TotCreF24_RXColumn), value, dt740_012.TotCreF24_RXColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        '''Crediti di imposta c 510/514 + c515 + c517 - Totale crediti da riportare oppure altri utilizzi
        '''</summary>
        Public ReadOnly Property TotCreF24_RX(bolNegative As Boolean) As System.Decimal
            Get
                ' Reads the same column as the parameterless TotCreF24_RX, with bolNegative chosen
                ' by the caller. TotCreF24_RX(False) gives the same call as the parameterless
                ' getter.
                Return GetFieldDec(Me(dt740_012.TotCreF24_RXColumn), dt740_012.TotCreF24_RXColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        '''utilizzato con prospetto su tutte le p.c Compensazioni + riportati (solo ubicazione filiale o altra sede)
        '''</summary>
        Public Property TotCreF24_RR() As System.Decimal
            Get
                ' Parameterless read passes False, matching TotCreF24_RR(False).
                Return GetFieldDec(Me(dt740_012.TotCreF24_RRColumn), dt740_012.TotCreF24_RRColumn.ColumnName, False)
            End Get
            Set(value As System.Decimal)
                SetField(Me(dt740_012.TotCreF24_RRColumn), value, dt740_012.TotCreF24_RRColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        '''utilizzato con prospetto su tutte le p.c Compensazioni + riportati (solo ubicazione filiale o altra sede)
        '''</summary>
        Public ReadOnly Property TotCreF24_RR(bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dt740_012.TotCreF24_RRColumn), dt740_012.TotCreF24_RRColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        '''SOLO PER INVIO PROSPETTO NOVEMBRE - ABROGATO total rigo 14
        '''</summary>
        Public Property TotCreRitRiat() As System.Decimal
            Get
                ' Parameterless read passes False, matching TotCreRitRiat(False).
                Return GetFieldDec(Me(dt740_012.TotCreRitRiatColumn), dt740_012.TotCreRitRiatColumn.ColumnName, False)
            End Get
            Set(value As System.Decimal)
                SetField(Me(dt740_012.TotCreRitRiatColumn), value, dt740_012.TotCreRitRiatColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        '''SOLO PER INVIO PROSPETTO NOVEMBRE - ABROGATO total rigo 14
        '''</summary>
        Public ReadOnly Property TotCreRitRiat(bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dt740_012.TotCreRitRiatColumn), dt740_012.TotCreRitRiatColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        '''Total F24 se occorre rifare il prospetto F24 UTILIZZATO o da utilizzare con il prospetto
        '''</summary>
        Public Property TotCreF24() As System.Decimal
            Get
                ' Parameterless read passes False, matching TotCreF24(False).
                Return GetFieldDec(Me(dt740_012.TotCreF24Column), dt740_012.TotCreF24Column.ColumnName, False)
            End Get
            Set(value As System.Decimal)
                SetField(Me(dt740_012.TotCreF24Column), value, dt740_012.TotCreF24Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        '''Total F24 se occorre rifare il prospetto F24 UTILIZZATO o da utilizzare con il prospetto
        '''</summary>
        Public ReadOnly Property TotCreF24(bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dt740_012.TotCreF24Column), dt740_012.TotCreF24Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        '''Flag Utiliuzo Credito di Ipost dettagliato per competenza
        '''</summary>
        Public Property FlagUtiCre() As System.Int16
            Get
                Return GetFieldShort(Me(dt740_012.FlagUtiCreColumn), dt740_012.FlagUtiCreColumn.ColumnName)
            End Get
            Set(value As System.Int16)
                ' Only 0 or 1 are accepted. For example 2 is reported and the flag keeps its
                ' previous value.
                Dim validValues As String = "0|1"
                If Not validValues.Contains(value.ToString) Then
                    MsgBox($"Il valore {value.ToString()} non e' un valore ammesso nel combo associato alla colonna FlagUtiCre della tabella 740_012")
                    Exit Property
                End If
                SetField(Me(dt740_012.FlagUtiCreColumn), value, dt740_012.FlagUtiCreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        '''Imposta netta da versare o rimborsare RF58_740 + RF60_740 + RF62_740 + RF64_740
        '''</summary>
        Public Property Irpef() As System.Decimal
            Get
                ' Parameterless read passes False, matching Irpef(False). Use the overload when
                ' the caller needs True.
                Return GetFieldDec(Me(dt740_012.IrpefColumn), dt740_012.IrpefColumn.ColumnName, False)
            End Get
            Set(value As System.Decimal)
                ' Stores the value as given. The sum of the RF lines named in the summary is not
                ' computed here, so the caller must supply the total.
                SetField(Me(dt740_012.IrpefColumn), value, dt740_012.IrpefColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        '''Imposta netta da versare o rimborsare RF58_740 + RF60_740 + RF62_740 + RF64_740
        '''</summary>
        Public ReadOnly Property Irpef(bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dt740_012.IrpefColumn), dt740_012.IrpefColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        '''Addizionale regionale netta da versare o rimborsare RF64_740+RF60_740+RF73_740+RF75_740
        '''</summary>
        Public Property AddReg() As System.Decimal
            Get
                ' Parameterless read passes False, matching AddReg(False).
                Return GetFieldDec(Me(dt740_012.AddRegColumn), dt740_012.AddRegColumn.ColumnName, False)
            End Get
            Set(value As System.Decimal)
                ' Stores the value as given. The summed RF lines are supplied by the caller, not
                ' computed here.
                SetField(Me(dt740_012.AddRegColumn), value, dt740_012.AddRegColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        '''Addizionale regionale netta da versare o rimborsare RF64_740+RF60_740+RF73_740+RF75_740
        '''</summary>
        Public ReadOnly Property AddReg(bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dt740_012.AddRegColumn), dt740_012.AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        '''Addizionale comunale netta da versare o rimborsare RF68_740 o RF77_740
        '''</summary>
        Public Property AddCom() As System.Decimal
            Get
                ' Parameterless read passes False, matching AddCom(False).
                Return GetFieldDec(Me(dt740_012.AddComColumn), dt740_012.AddComColumn.ColumnName, False)
            End Get
            Set(value As System.Decimal)
                SetField(Me(dt740_012.AddComColumn), value, dt740_012.AddComColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        '''Addizionale comunale netta da versare o rimborsare RF68_740 o RF77_740
        '''</summary>
        Public ReadOnly Property AddCom(bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dt740_012.AddComColumn), dt740_012.AddComColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        '''Addizionale comunale da recuperare RF68_740_VII / RF77_740_VIII
        '''</summary>
        Public Property AddComRV17() As System.Decimal
            Get
                ' Parameterless read passes False, matching AddComRV17(False).
                Return GetFieldDec(Me(dt740_012.AddComRV17Column), dt740_012.AddComRV17Column.ColumnName, False)
            End Get
            Set(value As System.Decimal)
                SetField(Me(dt740_012.AddComRV17Column), value, dt740_012.AddComRV17Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        '''Addizionale comunale da recuperare RF68_740_VII / RF77_740_VIII
        '''</summary>
        Public ReadOnly Property AddComRV17(bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dt740_012.AddComRV17Column), dt740_012.AddComRV17Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        '''Acc_1_IRpef
        '''</summary>
        Public Property Acc1Irpef() As System.Decimal
            Get
                ' Parameterless read passes False, matching Acc1Irpef(False).
                Return GetFieldDec(Me(dt740_012.Acc1IrpefColumn), dt740_012.Acc1IrpefColumn.ColumnName, False)
            End Get
            Set(value As System.Decimal)
                SetField(Me(dt740_012.Acc1IrpefColumn), value, dt740_012.Acc1IrpefColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        '''Acc_1_IRpef
        '''</summary>
        Public ReadOnly Property Acc1Irpef(bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dt740_012.Acc1IrpefColumn), dt740_012.Acc1IrpefColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        '''Sostituto beneficio rigo B11
        '''</summary>
        Public Property SostB11() As System.Decimal
            Get
                ' Parameterless read passes False, matching SostB11(False).
                Return GetFieldDec(Me(dt740_012.SostB11Column), dt740_012.SostB11Column.ColumnName, False)
            End Get
            Set(value As System.Decimal)
                SetField(Me(dt740_012.SostB11Column), value, dt740_012.SostB11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        '''Sostituto beneficio rigo B11
        '''</summary>
        Public ReadOnly Property SostB11(bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dt740_012.SostB11Column), dt740_012.SostB11Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        '''Sostituto tassazione RC
        '''</summary>
        Public Property SostRC() As System.Decimal
            Get
                ' Parameterless read passes False, matching SostRC(False).
                Return GetFieldDec(Me(dt740_012.SostRCColumn), dt740_012.SostRCColumn.ColumnName, False)
            End Get
            Set(value As System.Decimal)
                SetField(Me(dt740_012.SostRCColumn), value, dt740_012.SostRCColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        '''Sostituto tassazione RC
        '''</summary>
        Public ReadOnly Property SostRC(bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dt740_012.SostRCColumn), dt740_012.SostRCColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        '''Sostituto a tassazione RC fase V
        '''</summary>
        Public Property SostRC16() As System.Decimal
            Get
                ' Parameterless read passes False, matching SostRC16(False).
                Return GetFieldDec(Me(dt740_012.SostRC16Column), dt740_012.SostRC16Column.ColumnName, False)
            End Get
            Set(value As System.Decimal)
                SetField(Me(dt740_012.SostRC16Column), value, dt740_012.SostRC16Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        '''Sostituto a tassazione RC fase V
        '''</summary>
        Public ReadOnly Property SostRC16(bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dt740_012.SostRC16Column), dt740_012.SostRC16Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        '''IAccDaVers
        '''</summary>
        Public Property IAccDaVers() As System.Decimal
            Get
                ' Reads here always pass False for bolNegative. Unlike the amounts above, no
                ' accessor in this region lets the caller choose True for this column.
                Return GetFieldDec(Me(dt740_012.IAccDaVersColumn), dt740_012.IAccDaVersColumn.ColumnName, False)
            End Get
            Set(value As System.Decimal)
                ' Stored without validation, like the other amounts.
                SetField(Me(dt740_012.IAccDaVersColumn), value, dt740_012.IAccDaVersColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class

End Class
