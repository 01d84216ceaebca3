Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
Inherits DataSetBase
    Partial Public Class _IVA_001Row
        Inherits DataRowBase
    
        ''' <summary>
        ''' KeyCodFis is a plain string column. The getter hands the cell and the column name to the
        ''' inherited GetFieldString, and the setter hands the new text to SetField with no check of
        ''' its length or content.
        ''' </summary>
        Public Property KeyCodFis() As String
            Get
                ' Me(column) selects this row's cell through the typed table dtIVA_001, and the
                ' column name travels as a separate argument. Both must refer to the same column,
                ' in the getter and in the setter alike, or a read and a write of the same
                ' property would touch different fields.
                Return GetFieldString(Me(Me.dtIVA_001.KeyCodFisColumn), Me.dtIVA_001.KeyCodFisColumn.ColumnName)
            End Get
            Set
                ' Every unfiltered setter in this class passes the same three things to SetField:
                ' the current cell, the new value and the column name. Whatever SetField then does
                ' with the old and new values happens in DataRowBase, not here.
                SetField(Me(Me.dtIVA_001.KeyCodFisColumn), value, Me.dtIVA_001.KeyCodFisColumn.ColumnName)
            End Set
        End Property
    
        ''' <summary>
        ''' SubIns is stored as text with no filtering, so any string, including Nothing, is
        ''' forwarded unchanged to SetField.
        ''' </summary>
        Public Property SubIns() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_001.SubInsColumn), Me.dtIVA_001.SubInsColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtIVA_001.SubInsColumn), value, Me.dtIVA_001.SubInsColumn.ColumnName)
            End Set
        End Property
    
        ''' <summary>
        ''' Regime and the other Short columns apart from TipoDich accept any Short value in this
        ''' class.
        ''' </summary>
        Public Property Regime() As Short
            Get
                ' GetFieldShort turns the stored cell into a Short. The getter itself adds no
                ' range check, so it returns what the cell holds.
                Return GetFieldShort(Me(Me.dtIVA_001.RegimeColumn), Me.dtIVA_001.RegimeColumn.ColumnName)
            End Get
            Set
                ' No filter sits before this call, so Regime accepts 0, 99 or -1 alike.
                SetField(Me(Me.dtIVA_001.RegimeColumn), value, Me.dtIVA_001.RegimeColumn.ColumnName)
            End Set
        End Property
    
        ''' <summary>
        ''' PrgForn is kept as a String, so a numeric-looking value such as 7 is set and returned as
        ''' the text 7, with no conversion in this class.
        ''' </summary>
        Public Property PrgForn() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_001.PrgFornColumn), Me.dtIVA_001.PrgFornColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtIVA_001.PrgFornColumn), value, Me.dtIVA_001.PrgFornColumn.ColumnName)
            End Set
        End Property
    
        ''' <summary>
        ''' CodCaf is a free-text column, and no lookup or validation runs when it is set.
        ''' </summary>
        Public Property CodCaf() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_001.CodCafColumn), Me.dtIVA_001.CodCafColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtIVA_001.CodCafColumn), value, Me.dtIVA_001.CodCafColumn.ColumnName)
            End Set
        End Property
    
        ''' <summary>
        ''' DatConsegna, like DatNas, ImpDal and ImpAl, is held as a String. This class does no date
        ''' parsing or format check on it, so whatever text is set is passed straight to SetField.
        ''' </summary>
        Public Property DatConsegna() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_001.DatConsegnaColumn), Me.dtIVA_001.DatConsegnaColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtIVA_001.DatConsegnaColumn), value, Me.dtIVA_001.DatConsegnaColumn.ColumnName)
            End Set
        End Property
    
        ''' <summary>
        ''' CodAnag is written independently of CodFis, Cognome and Nome, and setting it updates no
        ''' other column.
        ''' </summary>
        Public Property CodAnag() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_001.CodAnagColumn), Me.dtIVA_001.CodAnagColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtIVA_001.CodAnagColumn), value, Me.dtIVA_001.CodAnagColumn.ColumnName)
            End Set
        End Property
    
        ''' <summary>
        ''' TipoDich is the only Short column here whose setter filters its input. The Get side
        ''' applies no such check, so a value outside 0 to 5 already in the row is returned as is.
        ''' </summary>
        Public Property TipoDich() As Short
            Get
                ' Writes made through the row's indexer, Me(column), rather than through this
                ' property skip the 0 to 5 filter. That is one way an out-of-range value can reach
                ' this getter.
                Return GetFieldShort(Me(Me.dtIVA_001.TipoDichColumn), Me.dtIVA_001.TipoDichColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The check is a substring test on the number's text against the pipe-separated
                ' list. A Short renders only as digits with an optional leading minus, so 0
                ' through 5 match, while 6, 10 or -1 never occur in the list and are refused.
                If ("0|1|2|3|4|5".Contains(value.tostring) = False) Then
                ' A refused value is not written and no exception is raised. The row keeps its
                ' previous TipoDich, and the caller regains control only after the modal message
                ' box naming the value and the column is dismissed.
                MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoDich della tabella IVA_001", value.ToString))
                Else
                ' Visual Basic names are case-insensitive, so Value here and value in the test
                ' above are the same parameter. Tracing two inputs: 3 renders as 3, which the list
                ' contains, so it is written. 12 renders as 12, which does not occur in
                ' 0|1|2|3|4|5 because a pipe separates every digit, so it is refused.
                SetField(Me(Me.dtIVA_001.TipoDichColumn), Value, Me.dtIVA_001.TipoDichColumn.ColumnName)
                End If
            End Set
        End Property
    
        ''' <summary>
        ''' PrgTipoDichRed, PrgTipoDichIrap and PrgTipoDichCNM are stored independently; nothing in
        ''' this row ties them to ReddIrap, TipoDichIrap or TipoDichCNM.
        ''' </summary>
        Public Property PrgTipoDichRed() As Short
            Get
                ' PrgTipoDichRed is read through the same GetFieldShort helper as the other Short
                ' columns, so an empty or non-numeric cell is converted by that helper's rule, not
                ' by this getter.
                Return GetFieldShort(Me(Me.dtIVA_001.PrgTipoDichRedColumn), Me.dtIVA_001.PrgTipoDichRedColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtIVA_001.PrgTipoDichRedColumn), value, Me.dtIVA_001.PrgTipoDichRedColumn.ColumnName)
            End Set
        End Property
    
        ''' <summary>
        ''' ReddIrap is a Short with no allowed-value list. Unlike TipoDich, its setter shows no
        ''' message and writes whatever it receives.
        ''' </summary>
        Public Property ReddIrap() As Short
            Get
                Return GetFieldShort(Me(Me.dtIVA_001.ReddIrapColumn), Me.dtIVA_001.ReddIrapColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtIVA_001.ReddIrapColumn), value, Me.dtIVA_001.ReddIrapColumn.ColumnName)
            End Set
        End Property
    
        Public Property PrgTipoDichIrap() As Short
            Get
                Return GetFieldShort(Me(Me.dtIVA_001.PrgTipoDichIrapColumn), Me.dtIVA_001.PrgTipoDichIrapColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtIVA_001.PrgTipoDichIrapColumn), value, Me.dtIVA_001.PrgTipoDichIrapColumn.ColumnName)
            End Set
        End Property
    
        ''' <summary>
        ''' TipoDichSemp770 shares the Short type with TipoDich but not its filter. A value of 7 is
        ''' written here, where TipoDich would refuse it.
        ''' </summary>
        Public Property TipoDichSemp770() As Short
            Get
                Return GetFieldShort(Me(Me.dtIVA_001.TipoDichSemp770Column), Me.dtIVA_001.TipoDichSemp770Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtIVA_001.TipoDichSemp770Column), value, Me.dtIVA_001.TipoDichSemp770Column.ColumnName)
            End Set
        End Property
    
        ''' <summary>
        ''' CorrIntParz770 is a String column, so any text is forwarded to SetField, not only a
        ''' code.
        ''' </summary>
        Public Property CorrIntParz770() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_001.CorrIntParz770Column), Me.dtIVA_001.CorrIntParz770Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtIVA_001.CorrIntParz770Column), value, Me.dtIVA_001.CorrIntParz770Column.ColumnName)
            End Set
        End Property
    
        ''' <summary>
        ''' TipoDichIrap and TipoDichCNM are each written on their own. Setting one never changes
        ''' TipoDich or the other.
        ''' </summary>
        Public Property TipoDichIrap() As Short
            Get
                Return GetFieldShort(Me(Me.dtIVA_001.TipoDichIrapColumn), Me.dtIVA_001.TipoDichIrapColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtIVA_001.TipoDichIrapColumn), value, Me.dtIVA_001.TipoDichIrapColumn.ColumnName)
            End Set
        End Property
    
        Public Property TipoDichCNM() As Short
            Get
                Return GetFieldShort(Me(Me.dtIVA_001.TipoDichCNMColumn), Me.dtIVA_001.TipoDichCNMColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtIVA_001.TipoDichCNMColumn), value, Me.dtIVA_001.TipoDichCNMColumn.ColumnName)
            End Set
        End Property
    
        ''' <summary>
        ''' No code in this class compares ImpDal with ImpAl. Each setter writes its own column
        ''' whatever the other holds.
        ''' </summary>
        Public Property ImpDal() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_001.ImpDalColumn), Me.dtIVA_001.ImpDalColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtIVA_001.ImpDalColumn), value, Me.dtIVA_001.ImpDalColumn.ColumnName)
            End Set
        End Property
    
        Public Property ImpAl() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_001.ImpAlColumn), Me.dtIVA_001.ImpAlColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtIVA_001.ImpAlColumn), value, Me.dtIVA_001.ImpAlColumn.ColumnName)
            End Set
        End Property
    
        ''' <summary>
        ''' Simulazione is stored as text with no allowed-value list, unlike Sesso, so any string is
        ''' written.
        ''' </summary>
        Public Property Simulazione() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_001.SimulazioneColumn), Me.dtIVA_001.SimulazioneColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtIVA_001.SimulazioneColumn), value, Me.dtIVA_001.SimulazioneColumn.ColumnName)
            End Set
        End Property
    
        ''' <summary>
        ''' PrgTipoDichCNM accepts any Short. It is not checked against TipoDichCNM or against the
        ''' other Prg columns.
        ''' </summary>
        Public Property PrgTipoDichCNM() As Short
            Get
                Return GetFieldShort(Me(Me.dtIVA_001.PrgTipoDichCNMColumn), Me.dtIVA_001.PrgTipoDichCNMColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtIVA_001.PrgTipoDichCNMColumn), value, Me.dtIVA_001.PrgTipoDichCNMColumn.ColumnName)
            End Set
        End Property
    
        ''' <summary>
        ''' SocFuse and RettPres are free-text columns with no filter in their setters.
        ''' </summary>
        Public Property SocFuse() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_001.SocFuseColumn), Me.dtIVA_001.SocFuseColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtIVA_001.SocFuseColumn), value, Me.dtIVA_001.SocFuseColumn.ColumnName)
            End Set
        End Property
    
        Public Property RettPres() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_001.RettPresColumn), Me.dtIVA_001.RettPresColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtIVA_001.RettPresColumn), value, Me.dtIVA_001.RettPresColumn.ColumnName)
            End Set
        End Property
    
        ''' <summary>
        ''' FisDiv is a Short with no allowed-value list, so no refusal message ever appears for it.
        ''' </summary>
        Public Property FisDiv() As Short
            Get
                Return GetFieldShort(Me(Me.dtIVA_001.FisDivColumn), Me.dtIVA_001.FisDivColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtIVA_001.FisDivColumn), value, Me.dtIVA_001.FisDivColumn.ColumnName)
            End Set
        End Property
    
        ''' <summary>
        ''' CodFis is a separate column from KeyCodFis; setting one here never changes the other.
        ''' </summary>
        Public Property CodFis() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_001.CodFisColumn), Me.dtIVA_001.CodFisColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtIVA_001.CodFisColumn), value, Me.dtIVA_001.CodFisColumn.ColumnName)
            End Set
        End Property
    
        ''' <summary>
        ''' ParIva is written as given. No length, digit or checksum test runs in this setter.
        ''' </summary>
        Public Property ParIva() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_001.ParIvaColumn), Me.dtIVA_001.ParIvaColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtIVA_001.ParIvaColumn), value, Me.dtIVA_001.ParIvaColumn.ColumnName)
            End Set
        End Property
    
        Public Property Artig() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_001.ArtigColumn), Me.dtIVA_001.ArtigColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtIVA_001.ArtigColumn), value, Me.dtIVA_001.ArtigColumn.ColumnName)
            End Set
        End Property
    
        Public Property AmmStr() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_001.AmmStrColumn), Me.dtIVA_001.AmmStrColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtIVA_001.AmmStrColumn), value, Me.dtIVA_001.AmmStrColumn.ColumnName)
            End Set
        End Property
    
        ''' <summary>
        ''' EMail has no format check here. An empty string, or text without an at sign, is written
        ''' like any other value.
        ''' </summary>
        Public Property EMail() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_001.EMailColumn), Me.dtIVA_001.EMailColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtIVA_001.EMailColumn), value, Me.dtIVA_001.EMailColumn.ColumnName)
            End Set
        End Property
    
        ''' <summary>
        ''' CodEst and DesEst are separate columns. Setting the code does not fill in or clear the
        ''' description.
        ''' </summary>
        Public Property CodEst() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_001.CodEstColumn), Me.dtIVA_001.CodEstColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtIVA_001.CodEstColumn), value, Me.dtIVA_001.CodEstColumn.ColumnName)
            End Set
        End Property
    
        Public Property DesEst() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_001.DesEstColumn), Me.dtIVA_001.DesEstColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtIVA_001.DesEstColumn), value, Me.dtIVA_001.DesEstColumn.ColumnName)
            End Set
        End Property
    
        ''' <summary>
        ''' NumIdIva is a plain string column with no check on its content.
        ''' </summary>
        Public Property NumIdIva() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_001.NumIdIvaColumn), Me.dtIVA_001.NumIdIvaColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtIVA_001.NumIdIvaColumn), value, Me.dtIVA_001.NumIdIvaColumn.ColumnName)
            End Set
        End Property
    
        ''' <summary>
        ''' Cognome and Nome are stored in separate columns. Neither setter trims, joins or changes
        ''' the case of its text.
        ''' </summary>
        Public Property Cognome() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_001.CognomeColumn), Me.dtIVA_001.CognomeColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtIVA_001.CognomeColumn), value, Me.dtIVA_001.CognomeColumn.ColumnName)
            End Set
        End Property
    
        Public Property Nome() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_001.NomeColumn), Me.dtIVA_001.NomeColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtIVA_001.NomeColumn), value, Me.dtIVA_001.NomeColumn.ColumnName)
            End Set
        End Property
    
        Public Property DatNas() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_001.DatNasColumn), Me.dtIVA_001.DatNasColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtIVA_001.DatNasColumn), value, Me.dtIVA_001.DatNasColumn.ColumnName)
            End Set
        End Property
    
        ''' <summary>
        ''' The getter returns whatever is stored. A value put into the cell through the row's
        ''' indexer is read back even if the setter's list would refuse it.
        ''' </summary>
        Public Property Sesso() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_001.SessoColumn), Me.dtIVA_001.SessoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
            ' Only a blank, M or F is meant to pass. Each code is compared ordinally, so
            ' lowercase m or f is refused.
            If (Not String.IsNullOrEmpty(Value) AndAlso Array.IndexOf(" |M|F".Split("|"c), Value) < 0) Then
                ' As with TipoDich, a refused value leaves the column unchanged and only shows a
                ' modal message. The caller receives no return value or exception to tell it the
                ' set was ignored.
                MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Sesso della tabella IVA_001", value.ToString))
                Else
                ' This branch is reached for Nothing, the empty string, a single space, M and F.
                ' Because AndAlso stops after IsNullOrEmpty, Nothing never reaches Split, IndexOf
                ' or the value.ToString call in the message, and it is passed straight to
                ' SetField. A two-character input such as M followed by a space matches no list
                ' entry and is refused.
                SetField(Me(Me.dtIVA_001.SessoColumn), value, Me.dtIVA_001.SessoColumn.ColumnName)
                End If
            End Set
        End Property
    
        ''' <summary>
        ''' CodComNas and ComNas are independent columns. Setting the code does not look up or
        ''' update the name.
        ''' </summary>
        Public Property CodComNas() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_001.CodComNasColumn), Me.dtIVA_001.CodComNasColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtIVA_001.CodComNasColumn), value, Me.dtIVA_001.CodComNasColumn.ColumnName)
            End Set
        End Property
    
        ''' <summary>
        ''' ComNas is free text and is written without comparison to CodComNas, so the two can
        ''' disagree.
        ''' </summary>
        Public Property ComNas() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_001.ComNasColumn), Me.dtIVA_001.ComNasColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dtIVA_001.ComNasColumn), value, Me.dtIVA_001.ComNasColumn.ColumnName)
            End Set
        End Property
    
    End Class
    
End Class
