Option Strict Off
Option Explicit On

Partial Public Class ds740_003
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
	
	Partial Public Class _740_003Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
		
        ''' <summary>
        ''' Sesso del percipiente nella parte 1.1. Valori ammessi:
        ''' M (maschio);
        ''' F (femmina).
        ''' </summary>
		Public Property Sesso11() As String
			Get
                Return Me.GetFieldString(Me(Me.dt740_003.Sesso11Column), Me.dt740_003.Sesso11Column.ColumnName)
            End Get
			Set
                If value <> "" AndAlso Array.IndexOf(" |M|F".Split("|"c), value) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Sesso11 della tabella 740_003", value.ToString()))
                Else
                    Me.SetField(Me(Me.dt740_003.Sesso11Column), value, Me.dt740_003.Sesso11Column.ColumnName)
                End If
			End Set
        End Property

        ''' <summary>
        ''' Tipologia di affidamento della prole nella parte 1.1 .Valori ammessi: serie ISTAT.
        ''' Il valore X e' da usarsi per le annualita' precedenti.
        ''' </summary>
		Public Property Affidamento11() As String
			Get
                Return Me.GetFieldString(Me(Me.dt740_003.Affidamento11Column), Me.dt740_003.Affidamento11Column.ColumnName)
            End Get
			Set
                Me.SetField(Me(Me.dt740_003.Affidamento11Column), value, Me.dt740_003.Affidamento11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Affidamento preesistente posseduto nella parte 1.1 .Valori ammessi: serie ISTAT.
        ''' Il valore X e' da usarsi per le annualita' precedenti.
        ''' </summary>
		Public Property AffidoPre11() As String
			Get
                Return Me.GetFieldString(Me(Me.dt740_003.AffidoPre11Column), Me.dt740_003.AffidoPre11Column.ColumnName)
            End Get
			Set
                Me.SetField(Me(Me.dt740_003.AffidoPre11Column), value, Me.dt740_003.AffidoPre11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Numero di mesi a maggior carico nella parte 1.1 , documentato . Valori ammessi: 00-12.
        ''' </summary>
		Public Property NumMesManMarMax11() As Short
			Get
                Return Me.GetFieldShort(Me(Me.dt740_003.NumMesManMarMax11Column), Me.dt740_003.NumMesManMarMax11Column.ColumnName)
            End Get
			Set
                Me.SetField(Me(Me.dt740_003.NumMesManMarMax11Column), value, Me.dt740_003.NumMesManMarMax11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Numero di mesi a maggior carico nella parte 1.1 , non documentato . Valori
        ''' ammessi: 00-12.
        ''' </summary>
		Public Property NumMesMarMax11() As Short
			Get
                Return Me.GetFieldShort(Me(Me.dt740_003.NumMesMarMax11Column), Me.dt740_003.NumMesMarMax11Column.ColumnName)
            End Get
			Set
                Me.SetField(Me(Me.dt740_003.NumMesMarMax11Column), value, Me.dt740_003.NumMesMarMax11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Parentela percipiente a carico nella parte 1.2. Valori ammessi:
        '''   (tre spazi): coniuge;
        ''' F  : figlio a carico;
        ''' A  : figlio adottato;
        ''' FD : figlio handicap;
        ''' F 1: primo figlio a carico;
        ''' 1D : primo figlio handicap.
        ''' </summary>
		Public Property Parent12() As String
			Get
                Return Me.GetFieldString(Me(Me.dt740_003.Parent12Column), Me.dt740_003.Parent12Column.ColumnName)
            End Get
			Set
                If value <> "" AndAlso Array.IndexOf("  |F |A |FD|F1|1D".Split("|"c), value) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Parent12 della tabella 740_003", value.ToString()))
                Else
                    Me.SetField(Me(Me.dt740_003.Parent12Column), value, Me.dt740_003.Parent12Column.ColumnName)
                End If
			End Set
        End Property

        ''' <summary>
        ''' Cognome del percipiente a carico nella parte 1.2.
        ''' </summary>
		Public Property Cognome12() As String
			Get
                Return Me.GetFieldString(Me(Me.dt740_003.Cognome12Column), Me.dt740_003.Cognome12Column.ColumnName)
            End Get
			Set
                Me.SetField(Me(Me.dt740_003.Cognome12Column), value, Me.dt740_003.Cognome12Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Nome del percipiente a carico nella parte 1.2.
        ''' </summary>
		Public Property Nome12() As String
			Get
                Return Me.GetFieldString(Me(Me.dt740_003.Nome12Column), Me.dt740_003.Nome12Column.ColumnName)
            End Get
			Set
                Me.SetField(Me(Me.dt740_003.Nome12Column), value, Me.dt740_003.Nome12Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Cognome e/o nome socio successore nella parte 1.2.
        ''' </summary>
		Public Property Stampa12() As String
			Get
                Return Me.GetFieldString(Me(Me.dt740_003.Stampa12Column), Me.dt740_003.Stampa12Column.ColumnName)
            End Get
			Set
                Me.SetField(Me(Me.dt740_003.Stampa12Column), value, Me.dt740_003.Stampa12Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Detrazione d'imposta spettante per coniuge nella parte 1.2.
        ''' </summary>
		Public Property DetrazD12() As Decimal
			Get
                Return Me.GetFieldDec(Me(Me.dt740_003.DetrazD12Column), Me.dt740_003.DetrazD12Column.ColumnName, False)
            End Get
			Set
                Me.SetField(Me(Me.dt740_003.DetrazD12Column), value, Me.dt740_003.DetrazD12Column.ColumnName)
            End Set
		End Property
		
        ''' <summary>
        ''' Lettura di DetrazD12 avendo esplicitato se vuole il numero negativo
        ''' </summary>
        ''' <param name="bolNegative">
        ''' = false non da segno negativo al numero
        ''' = true  se il numero in lettura è negativo lo espone in valore assoluto
        ''' </param>
        Public ReadOnly Property DetrazD12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_003.DetrazD12Column), Me.dt740_003.DetrazD12Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Flag detrazione d'imposta spettante per coniuge nella parte 1.2. Valori ammessi:
        '''   (uno spazio) non fruita ;
        ''' F,  mese per mese O periodo di mesi.
        ''' </summary>
		Public Property FlagDetr12() As String
			Get
                Return Me.GetFieldString(Me(Me.dt740_003.FlagDetr12Column), Me.dt740_003.FlagDetr12Column.ColumnName)
            End Get
			Set
                Me.SetField(Me(Me.dt740_003.FlagDetr12Column), value, Me.dt740_003.FlagDetr12Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Detrazione d'imposta per coniuge a carico nella parte 1.2.
        ''' </summary>
		Public Property DetrazC12() As Decimal
			Get
                Return Me.GetFieldDec(Me(Me.dt740_003.DetrazC12Column), Me.dt740_003.DetrazC12Column.ColumnName, False)
            End Get
			Set
                Me.SetField(Me(Me.dt740_003.DetrazC12Column), value, Me.dt740_003.DetrazC12Column.ColumnName)
            End Set
        End Property
		
        ''' <summary>
        ''' Lettura di DetrazC12 avendo esplicitato se vuole il numero negativo
        ''' </summary>
        ''' <param name="bolNegative">
        ''' = false non da segno negativo al numero
        ''' = true  se il numero in lettura è negativo lo espone in valore assoluto
        ''' </param>
		Public ReadOnly Property DetrazC12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_003.DetrazC12Column), Me.dt740_003.DetrazC12Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Data di nascita percipiente a carico nella parte 1.2. Valori ammessi: data valida.
        ''' </summary>
		Public Property DatNas12() As String
			Get
                Return Me.GetFieldString(Me(Me.dt740_003.DatNas12Column), Me.dt740_003.DatNas12Column.ColumnName)
            End Get
			Set
                Me.SetField(Me(Me.dt740_003.DatNas12Column), value, Me.dt740_003.DatNas12Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Numero di mesi a carico periodo maggio-dicembre nella parte 1.2, non documentato .
        ''' Valori ammessi: 00-08.
        ''' </summary>
		Public Property NumMes12Man() As Short
			Get
                Return Me.GetFieldShort(Me(Me.dt740_003.NumMes12ManColumn), Me.dt740_003.NumMes12ManColumn.ColumnName)
            End Get
			Set
                Me.SetField(Me(Me.dt740_003.NumMes12ManColumn), value, Me.dt740_003.NumMes12ManColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Numero di mesi a carico nella parte 1.2. Valori ammessi: 00-12.
        ''' Se uguale a 12 la parentela non deve essere 1D, F 1; in questi casi eseguire anche
        ''' dei controlli logici come ad es.:
        ''' * se giorni a carico = 365, 366 oppure 30% + 70% non deve essere = 12;
        ''' * se parentela 1.1 <|>  N (non documentato), allora parentela 1.2 =  N (non documentato).
        ''' </summary>
		Public Property NumMes12() As Short
			Get
                Return Me.GetFieldShort(Me(Me.dt740_003.NumMes12Column), Me.dt740_003.NumMes12Column.ColumnName)
            End Get
			Set
                Me.SetField(Me(Me.dt740_003.NumMes12Column), value, Me.dt740_003.NumMes12Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Codice fiscale del percipiente a carico nella parte 1.2.
        ''' </summary>
		Public Property CodFis12() As String
			Get
                Return Me.GetFieldString(Me(Me.dt740_003.CodFis12Column), Me.dt740_003.CodFis12Column.ColumnName)
            End Get
			Set
                Me.SetField(Me(Me.dt740_003.CodFis12Column), value, Me.dt740_003.CodFis12Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Codice comune di nascita del percipiente a carico nella parte 1.2.
        ''' </summary>
		Public Property CodCom12() As String
			Get
                Return Me.GetFieldString(Me(Me.dt740_003.CodCom12Column), Me.dt740_003.CodCom12Column.ColumnName)
            End Get
			Set
                Me.SetField(Me(Me.dt740_003.CodCom12Column), value, Me.dt740_003.CodCom12Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sesso del percipiente a carico nella parte 1.2. Valori ammessi:
        ''' M (maschio);
        ''' F (femmina).
        ''' </summary>
		Public Property Sesso12() As String
			Get
                Return Me.GetFieldString(Me(Me.dt740_003.Sesso12Column), Me.dt740_003.Sesso12Column.ColumnName)
            End Get
			Set
                If value <> "" AndAlso Array.IndexOf(" |M|F".Split("|"c), value) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Sesso12 della tabella 740_003", value.ToString()))
                Else
                    Me.SetField(Me(Me.dt740_003.Sesso12Column), value, Me.dt740_003.Sesso12Column.ColumnName)
                End If
			End Set
        End Property

        ''' <summary>
        ''' Tipologia di affidamento percipiente a carico nella parte 1.2. Valori ammessi:
        ''' serie ISTAT;
        ''' X : annualita' precedenti.
        ''' </summary>
		Public Property Affidamento12() As String
			Get
                Return Me.GetFieldString(Me(Me.dt740_003.Affidamento12Column), Me.dt740_003.Affidamento12Column.ColumnName)
            End Get
			Set
                Me.SetField(Me(Me.dt740_003.Affidamento12Column), value, Me.dt740_003.Affidamento12Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Affidamento preesistente ai figli posseduto nella parte 1.2. Valori ammessi:
        ''' serie ISTAT;
        ''' X : annualita' precedenti.
        ''' </summary>
		Public Property AffidoPre12() As String
			Get
                Return Me.GetFieldString(Me(Me.dt740_003.AffidoPre12Column), Me.dt740_003.AffidoPre12Column.ColumnName)
            End Get
			Set
                Me.SetField(Me(Me.dt740_003.AffidoPre12Column), value, Me.dt740_003.AffidoPre12Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Numero di mesi a maggior carico nella parte 1.2 , documentato . Valori ammessi: 00-12.
        ''' </summary>
		Public Property NumMesManMarMax12() As Short
			Get
                Return Me.GetFieldShort(Me(Me.dt740_003.NumMesManMarMax12Column), Me.dt740_003.NumMesManMarMax12Column.ColumnName)
            End Get
			Set
                Me.SetField(Me(Me.dt740_003.NumMesManMarMax12Column), value, Me.dt740_003.NumMesManMarMax12Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Numero di mesi a maggior carico nella parte 1.2 , non documentato . Valori
        ''' ammessi: 00-12.
        ''' </summary>
		Public Property NumMesMarMax12() As Short
			Get
                Return Me.GetFieldShort(Me(Me.dt740_003.NumMesMarMax12Column), Me.dt740_003.NumMesMarMax12Column.ColumnName)
            End Get
			Set
                Me.SetField(Me(Me.dt740_003.NumMesMarMax12Column), value, Me.dt740_003.NumMesMarMax12Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Parentela percipiente a carico nella parte 1.3. Valori ammessi:
        '''   (tre spazi): coniuge;
        ''' F  : figlio a carico;
        ''' A  : figlio adottato;
        ''' FD : figlio handicap;
        ''' F 1: primo figlio a carico;
        ''' 1D : primo figlio handicap.
        ''' </summary>
		Public Property Parent13() As String
			Get
                Return Me.GetFieldString(Me(Me.dt740_003.Parent13Column), Me.dt740_003.Parent13Column.ColumnName)
            End Get
			Set
                If value <> "" AndAlso Array.IndexOf("  |F |A |FD|F1|1D".Split("|"c), value) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Parent13 della tabella 740_003", value.ToString()))
                Else
                    Me.SetField(Me(Me.dt740_003.Parent13Column), value, Me.dt740_003.Parent13Column.ColumnName)
                End If
			End Set
        End Property

        ''' <summary>
        ''' Cognome del percipiente a carico nella parte 1.3.
        ''' </summary>
		Public Property Cognome13() As String
			Get
                Return Me.GetFieldString(Me(Me.dt740_003.Cognome13Column), Me.dt740_003.Cognome13Column.ColumnName)
            End Get
			Set
                Me.SetField(Me(Me.dt740_003.Cognome13Column), value, Me.dt740_003.Cognome13Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Nome del percipiente a carico nella parte 1.3.
        ''' </summary>
		Public Property Nome13() As String
			Get
                Return Me.GetFieldString(Me(Me.dt740_003.Nome13Column), Me.dt740_003.Nome13Column.ColumnName)
            End Get
			Set
                Me.SetField(Me(Me.dt740_003.Nome13Column), value, Me.dt740_003.Nome13Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Cognome e/o nome socio successore nella parte 1.3.
        ''' </summary>
		Public Property Stampa13() As String
			Get
                Return Me.GetFieldString(Me(Me.dt740_003.Stampa13Column), Me.dt740_003.Stampa13Column.ColumnName)
            End Get
			Set
                Me.SetField(Me(Me.dt740_003.Stampa13Column), value, Me.dt740_003.Stampa13Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Detrazione d'imposta spettante per coniuge nella parte 1.3.
        ''' </summary>
		Public Property DetrazD13() As Decimal
			Get
                Return Me.GetFieldDec(Me(Me.dt740_003.DetrazD13Column), Me.dt740_003.DetrazD13Column.ColumnName, False)
            End Get
			Set
                Me.SetField(Me(Me.dt740_003.DetrazD13Column), value, Me.dt740_003.DetrazD13Column.ColumnName)
            End Set
		End Property
		
        ''' <summary>
        ''' Lettura di DetrazD13 avendo esplicitato se vuole il numero negativo
        ''' </summary>
        ''' <param name="bolNegative">
        ''' = false non da segno negativo al numero
        ''' = true  se il numero in lettura è negativo lo espone in valore assoluto
        ''' </param>
        Public ReadOnly Property DetrazD13(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_003.DetrazD13Column), Me.dt740_003.DetrazD13Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Flag detrazione d'imposta spettante per coniuge nella parte 1.3. Valori ammessi:
        '''   (uno spazio) non fruita ;
        ''' F,  mese per mese O periodo di mesi.
        ''' </summary>
		Public Property FlagDetr13() As String
			Get
                Return Me.GetFieldString(Me(Me.dt740_003.FlagDetr13Column), Me.dt740_003.FlagDetr13Column.ColumnName)
            End Get
			Set
                Me.SetField(Me(Me.dt740_003.FlagDetr13Column), value, Me.dt740_003.FlagDetr13Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Detrazione d'imposta per coniuge a carico nella parte 1.3.
        ''' </summary>
		Public Property DetrazC13() As Decimal
			Get
                Return Me.GetFieldDec(Me(Me.dt740_003.DetrazC13Column), Me.dt740_003.DetrazC13Column.ColumnName, False)
            End Get
			Set
                Me.SetField(Me(Me.dt740_003.DetrazC13Column), value, Me.dt740_003.DetrazC13Column.ColumnName)
            End Set
        End Property
		
        ''' <summary>
        ''' Lettura di DetrazC13 avendo esplicitato se vuole il numero negativo
        ''' </summary>
        ''' <param name="bolNegative">
        ''' = false non da segno negativo al numero
        ''' = true  se il numero in lettura è negativo lo espone in valore assoluto
        ''' </param>
		Public ReadOnly Property DetrazC13(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_003.DetrazC13Column), Me.dt740_003.DetrazC13Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Data di nascita percipiente a carico nella parte 1.3. Valori ammessi: data valida.
        ''' </summary>
		Public Property DatNas13() As String
			Get
                Return Me.GetFieldString(Me(Me.dt740_003.DatNas13Column), Me.dt740_003.DatNas13Column.ColumnName)
            End Get
			Set
                Me.SetField(Me(Me.dt740_003.DatNas13Column), value, Me.dt740_003.DatNas13Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Numero di mesi a carico periodo maggio-dicembre nella parte 1.3, non documentato.
        ''' Valori ammessi: 00-08.
        ''' </summary>
		Public Property NumMes13Man() As Short
			Get
                Return Me.GetFieldShort(Me(Me.dt740_003.NumMes13ManColumn), Me.dt740_003.NumMes13ManColumn.ColumnName)
            End Get
			Set
                Me.SetField(Me(Me.dt740_003.NumMes13ManColumn), value, Me.dt740_003.NumMes13ManColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Numero di mesi a carico nella parte 1.3. Valori ammessi: 00-12.
        ''' Se uguale a 12 la parentela non deve essere 1D, F 1; in questi casi eseguire anche
        ''' dei controlli logici come ad es.:
        ''' * se giorni a carico = 365, 366 oppure 30% + 70% non deve essere = 12;
        ''' * se parentela 1.1 <|>  N (non documentato), allora parentela 1.3 =  N (non documentato).
        ''' </summary>
		Public Property NumMes13() As Short
			Get
                Return Me.GetFieldShort(Me(Me.dt740_003.NumMes13Column), Me.dt740_003.NumMes13Column.ColumnName)
            End Get
			Set
                Me.SetField(Me(Me.dt740_003.NumMes13Column), value, Me.dt740_003.NumMes13Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Codice fiscale del percipiente a carico nella parte 1.3.
        ''' </summary>
		Public Property CodFis13() As String
			Get
                Return Me.GetFieldString(Me(Me.dt740_003.CodFis13Column), Me.dt740_003.CodFis13Column.ColumnName)
            End Get
			Set
                Me.SetField(Me(Me.dt740_003.CodFis13Column), value, Me.dt740_003.CodFis13Column.ColumnName)
            End Set
        End Property
		
    End Class
	
End Class
