' Gives typed, checked access to the columns of one row of the 740_151 table in the ds740_151
' dataset. Each getter takes the current cell through the row indexer, using the column object
' from dt740_151, and passes it with the column name to a typed reader inherited from DataRowBase.
' Each setter passes the new value to SetField in the same way. Decimal and Long columns also get
' a read-only overload that forwards a caller-chosen bolNegative flag, while the plain getter
' passes False. Coded columns first check the value against a fixed pipe-separated list; an
' unlisted value shows a message box and leaves the cell unchanged.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_151
    Inherits DataSetBase
    
    Partial Public Class _740_151Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' TrasF24 is one of the coded Short columns, accepting only 0 or 1.
        ''' </summary>
        Public Property TrasF24() As Short
            Get
                ' Me(column) is the raw cell object, which may be DBNull. GetFieldShort gets it
                ' together with the column name and decides what a Short read of it returns.
                Return Me.GetFieldShort(Me(Me.dt740_151.TrasF24Column), Me.dt740_151.TrasF24Column.ColumnName)
            End Get
            Set
                ' The check is a substring test on the text of the number. It still admits only
                ' the listed single digits, because the digits are separated by pipes and a
                ' Short's text never holds a pipe. For example, 1 gives "1" and passes, while -1
                ' gives "-1" and 10 gives "10", and neither appears in "0|1".
                If ("0|1".Contains(value.ToString())) Then
                    Me.SetField(Me(Me.dt740_151.TrasF24Column), value, Me.dt740_151.TrasF24Column.ColumnName)
                Else
                    ' A rejected value is not stored and no exception is raised, so the setter
                    ' returns normally. A caller can only tell the value was refused by reading
                    ' the property back, and the message box needs an interactive session.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TrasF24 della tabella 740_151", value.ToString()))
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Amount columns come as a pair: this read/write property and a read-only overload with
        ''' the same name that reads the same column.
        ''' </summary>
        Public Property Importo_RataI() As Decimal
            Get
                ' The plain getter always passes False as the third argument. Code that needs the
                ' other behaviour of GetFieldDec must use the overload.
                Return Me.GetFieldDec(Me(Me.dt740_151.Importo_RataIColumn), Me.dt740_151.Importo_RataIColumn.ColumnName, False)
            End Get
            Set
                ' Amounts are not checked here; any Decimal, including zero or a negative one,
                ' goes straight to SetField.
                Me.SetField(Me(Me.dt740_151.Importo_RataIColumn), value, Me.dt740_151.Importo_RataIColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Only a getter exists for this overload, so writes always go through the parameterless
        ''' property.
        ''' </summary>
        Public ReadOnly Property Importo_RataI(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_151.Importo_RataIColumn), Me.dt740_151.Importo_RataIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Versata_RataI keeps the same 0/1 rule as TrasF24. Only the column and the column name in
        ''' the message differ.
        ''' </summary>
        Public Property Versata_RataI() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_151.Versata_RataIColumn), Me.dt740_151.Versata_RataIColumn.ColumnName)
            End Get
            Set
                ' The value 0 gives "0" and is found at the start of "0|1", so it is stored.
                If ("0|1".Contains(value.ToString())) Then
                    Me.SetField(Me(Me.dt740_151.Versata_RataIColumn), value, Me.dt740_151.Versata_RataIColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Versata_RataI della tabella 740_151", value.ToString()))
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The second amount column follows the same pair pattern, and the getter passes False to
        ''' GetFieldDec.
        ''' </summary>
        Public Property Importo_RataII() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_151.Importo_RataIIColumn), Me.dt740_151.Importo_RataIIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.Importo_RataIIColumn), value, Me.dt740_151.Importo_RataIIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Importo_RataII(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_151.Importo_RataIIColumn), Me.dt740_151.Importo_RataIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The third amount column uses the same pair pattern.
        ''' </summary>
        Public Property Importo_RataIII() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_151.Importo_RataIIIColumn), Me.dt740_151.Importo_RataIIIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.Importo_RataIIIColumn), value, Me.dt740_151.Importo_RataIIIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Importo_RataIII(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_151.Importo_RataIIIColumn), Me.dt740_151.Importo_RataIIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The fourth amount column uses the same pair pattern.
        ''' </summary>
        Public Property Importo_RataIV() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_151.Importo_RataIVColumn), Me.dt740_151.Importo_RataIVColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.Importo_RataIVColumn), value, Me.dt740_151.Importo_RataIVColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Importo_RataIV(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_151.Importo_RataIVColumn), Me.dt740_151.Importo_RataIVColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' ImpMinim_RataIV has its own column, separate from Importo_RataIV, and the same decimal
        ''' pair pattern.
        ''' </summary>
        Public Property ImpMinim_RataIV() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_151.ImpMinim_RataIVColumn), Me.dt740_151.ImpMinim_RataIVColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.ImpMinim_RataIVColumn), value, Me.dt740_151.ImpMinim_RataIVColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpMinim_RataIV(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_151.ImpMinim_RataIVColumn), Me.dt740_151.ImpMinim_RataIVColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' String columns have no allowed-value check. Any string, Nothing included, is passed on
        ''' to SetField unchanged.
        ''' </summary>
        Public Property CodSedeINPS() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_151.CodSedeINPSColumn), Me.dt740_151.CodSedeINPSColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.CodSedeINPSColumn), value, Me.dt740_151.CodSedeINPSColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Like CodSedeINPS, this column is stored without checks. Nothing here links the two
        ''' values to each other.
        ''' </summary>
        Public Property SedeINPS() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_151.SedeINPSColumn), Me.dt740_151.SedeINPSColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.SedeINPSColumn), value, Me.dt740_151.SedeINPSColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' R5CodiceReddito and its four numbered siblings each accept the nine codes 0 through 8.
        ''' </summary>
        Public Property R5CodiceReddito() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_151.R5CodiceRedditoColumn), Me.dt740_151.R5CodiceRedditoColumn.ColumnName)
            End Get
            Set
                ' Worked cases: 8 gives "8", which is in the list, so it is stored. 9 gives "9",
                ' which is not, so the message is shown. 12 gives "12", which does not occur
                ' because every digit in the list is followed or preceded by a pipe.
                If ("0|1|2|3|4|5|6|7|8".Contains(value.ToString())) Then
                    Me.SetField(Me(Me.dt740_151.R5CodiceRedditoColumn), value, Me.dt740_151.R5CodiceRedditoColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R5CodiceReddito della tabella 740_151", value.ToString()))
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Long amounts use GetFieldlong with the same False/bolNegative pairing as the decimal
        ''' columns.
        ''' </summary>
        Public Property R5Reddito() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R5RedditoColumn), Me.dt740_151.R5RedditoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.R5RedditoColumn), value, Me.dt740_151.R5RedditoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R5Reddito(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R5RedditoColumn), Me.dt740_151.R5RedditoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Each numbered code property repeats the list and the message text. Changing the allowed
        ''' codes means editing all five setters.
        ''' </summary>
        Public Property R5CodiceReddito_2() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_151.R5CodiceReddito_2Column), Me.dt740_151.R5CodiceReddito_2Column.ColumnName)
            End Get
            Set
                If ("0|1|2|3|4|5|6|7|8".Contains(value.ToString())) Then
                    Me.SetField(Me(Me.dt740_151.R5CodiceReddito_2Column), value, Me.dt740_151.R5CodiceReddito_2Column.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R5CodiceReddito_2 della tabella 740_151", value.ToString()))
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The second income amount pairs with R5CodiceReddito_2 by name only; the code never
        ''' checks the two columns together.
        ''' </summary>
        Public Property R5Reddito_2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R5Reddito_2Column), Me.dt740_151.R5Reddito_2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.R5Reddito_2Column), value, Me.dt740_151.R5Reddito_2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R5Reddito_2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R5Reddito_2Column), Me.dt740_151.R5Reddito_2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The third code slot has the same 0–8 check, on its own column.
        ''' </summary>
        Public Property R5CodiceReddito_3() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_151.R5CodiceReddito_3Column), Me.dt740_151.R5CodiceReddito_3Column.ColumnName)
            End Get
            Set
                If ("0|1|2|3|4|5|6|7|8".Contains(value.ToString())) Then
                    Me.SetField(Me(Me.dt740_151.R5CodiceReddito_3Column), value, Me.dt740_151.R5CodiceReddito_3Column.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R5CodiceReddito_3 della tabella 740_151", value.ToString()))
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The third income amount uses the same Long pair pattern.
        ''' </summary>
        Public Property R5Reddito_3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R5Reddito_3Column), Me.dt740_151.R5Reddito_3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.R5Reddito_3Column), value, Me.dt740_151.R5Reddito_3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R5Reddito_3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R5Reddito_3Column), Me.dt740_151.R5Reddito_3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The fourth code slot has the same 0–8 check.
        ''' </summary>
        Public Property R5CodiceReddito_4() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_151.R5CodiceReddito_4Column), Me.dt740_151.R5CodiceReddito_4Column.ColumnName)
            End Get
            Set
                If ("0|1|2|3|4|5|6|7|8".Contains(value.ToString())) Then
                    Me.SetField(Me(Me.dt740_151.R5CodiceReddito_4Column), value, Me.dt740_151.R5CodiceReddito_4Column.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R5CodiceReddito_4 della tabella 740_151", value.ToString()))
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The fourth income amount uses the same Long pair pattern.
        ''' </summary>
        Public Property R5Reddito_4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R5Reddito_4Column), Me.dt740_151.R5Reddito_4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.R5Reddito_4Column), value, Me.dt740_151.R5Reddito_4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R5Reddito_4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R5Reddito_4Column), Me.dt740_151.R5Reddito_4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The fifth code slot has the same 0–8 check.
        ''' </summary>
        Public Property R5CodiceReddito_5() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_151.R5CodiceReddito_5Column), Me.dt740_151.R5CodiceReddito_5Column.ColumnName)
            End Get
            Set
                If ("0|1|2|3|4|5|6|7|8".Contains(value.ToString())) Then
                    Me.SetField(Me(Me.dt740_151.R5CodiceReddito_5Column), value, Me.dt740_151.R5CodiceReddito_5Column.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R5CodiceReddito_5 della tabella 740_151", value.ToString()))
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The fifth income amount uses the same Long pair pattern.
        ''' </summary>
        Public Property R5Reddito_5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R5Reddito_5Column), Me.dt740_151.R5Reddito_5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.R5Reddito_5Column), value, Me.dt740_151.R5Reddito_5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R5Reddito_5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R5Reddito_5Column), Me.dt740_151.R5Reddito_5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' R5Red has its own column. Nothing here derives it from the five R5Reddito values, so a
        ''' caller must set it explicitly.
        ''' </summary>
        Public Property R5Red() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R5RedColumn), Me.dt740_151.R5RedColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.R5RedColumn), value, Me.dt740_151.R5RedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R5Red(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R5RedColumn), Me.dt740_151.R5RedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Period start is kept as a plain string, and no date format is enforced when it is set.
        ''' </summary>
        Public Property R5PerDal() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_151.R5PerDalColumn), Me.dt740_151.R5PerDalColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.R5PerDalColumn), value, Me.dt740_151.R5PerDalColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Period end is also a plain string. Nothing here compares it with R5PerDal.
        ''' </summary>
        Public Property R5PerAl() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_151.R5PerAlColumn), Me.dt740_151.R5PerAlColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.R5PerAlColumn), value, Me.dt740_151.R5PerAlColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the numeric coded columns, R5Codice holds text, so the setter matches exact list
        ''' entries instead of testing substrings.
        ''' </summary>
        Public Property R5Codice() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_151.R5CodiceColumn), Me.dt740_151.R5CodiceColumn.ColumnName)
            End Get
            Set
                ' This list holds letters and a single space, and the single space is itself one
                ' of the allowed codes. A value of Nothing passes like "" and is stored, clearing
                ' the column instead of showing the message.
                If (value = "" OrElse Array.IndexOf(" |A|B|C".Split("|"c), value) >= 0) Then
                    ' Array.IndexOf compares each split entry with String.Equals, which is exact
                    ' and case-sensitive. So "A" passes, but "a" and "A|B" are rejected even
                    ' though they appear inside the list text.
                    Me.SetField(Me(Me.dt740_151.R5CodiceColumn), value, Me.dt740_151.R5CodiceColumn.ColumnName)
                Else
                    ' The value cannot be Nothing at this point, because Nothing takes the first
                    ' branch, so ToString is called on a real string.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna R5Codice della tabella 740_151", value.ToString()))
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' R5Dov uses the Long pair pattern with GetFieldlong and a False default.
        ''' </summary>
        Public Property R5Dov() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R5DovColumn), Me.dt740_151.R5DovColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.R5DovColumn), value, Me.dt740_151.R5DovColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property R5Dov(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R5DovColumn), Me.dt740_151.R5DovColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' R5Vers is stored independently. Nothing here relates it to R5Dov or computes a
        ''' difference.
        ''' </summary>
        Public Property R5Vers() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R5VersColumn), Me.dt740_151.R5VersColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt740_151.R5VersColumn), value, Me.dt740_151.R5VersColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Like every other overload, this only reads, forwarding the caller's bolNegative flag to
        ''' GetFieldlong.
        ''' </summary>
        Public ReadOnly Property R5Vers(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_151.R5VersColumn), Me.dt740_151.R5VersColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class
