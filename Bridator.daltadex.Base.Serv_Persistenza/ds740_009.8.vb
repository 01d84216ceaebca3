Option Strict Off
Option Explicit On

Partial Public Class ds740_009
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_009Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' The yearly totals are Long, unlike the Decimal expense amount and percentage of the P56
        ''' entry.
        ''' </summary>
        Public Property P48Tot80 As Long
            Get
                ' The cell is read through the row's default indexer with its column object, and
                ' the column name is passed alongside it. Turning the raw cell into a Long,
                ' including an empty cell, is left to GetFieldlong. Each parameterless getter in
                ' this row has this two-argument shape, with the helper chosen by the property's
                ' type.
                Return Me.GetFieldlong(Me(Me.dt740_009.P48Tot80Column), Me.dt740_009.P48Tot80Column.ColumnName)
            End Get
            Set
                ' SetField receives the current cell value as well as the new one. Any decision
                ' that depends on the old value is therefore made inside SetField, and this setter
                ' calls it unconditionally with no range or sign check.
                Me.SetField(Me(Me.dt740_009.P48Tot80Column), value, Me.dt740_009.P48Tot80Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only overload. It only forwards bolNegative to GetFieldlong; writes always go
        ''' through the parameterless property. The same pair repeats for every numeric column in
        ''' this row.
        ''' </summary>
        Public ReadOnly Property P48Tot80(bolNegative As Boolean) As Long
            Get
                ' Both accessors read the same cell, whether bolNegative is True or False. They
                ' can differ only in how GetFieldlong treats the flag, never in which column they
                ' read.
                Return Me.GetFieldlong(Me(Me.dt740_009.P48Tot80Column), Me.dt740_009.P48Tot80Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Each P48 total has its own column. Writing P48Tot85 leaves P48Tot80 and P48Tot90
        ''' untouched, and nothing in this row sums or compares them.
        ''' </summary>
        Public Property P48Tot85 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P48Tot85Column), Me.dt740_009.P48Tot85Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_009.P48Tot85Column), value, Me.dt740_009.P48Tot85Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Overload resolution picks this form only when an argument is supplied. A plain P48Tot85
        ''' with no argument binds to the read/write property above.
        ''' </summary>
        Public ReadOnly Property P48Tot85(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P48Tot85Column), Me.dt740_009.P48Tot85Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P48Tot90 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P48Tot90Column), Me.dt740_009.P48Tot90Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_009.P48Tot90Column), value, Me.dt740_009.P48Tot90Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P48Tot90(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P48Tot90Column), Me.dt740_009.P48Tot90Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The numeric suffix is only part of the column name. No code in this row does arithmetic
        ''' with it, so 110 after 90 has no effect on how the value is read or written.
        ''' </summary>
        Public Property P48Tot110 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P48Tot110Column), Me.dt740_009.P48Tot110Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_009.P48Tot110Column), value, Me.dt740_009.P48Tot110Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P48Tot110(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P48Tot110Column), Me.dt740_009.P48Tot110Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' BonusVerde closes the P48 group. Like the numbered totals, it is a plain Long with no
        ''' check on write, so a negative total is stored as given.
        ''' </summary>
        Public Property P48TotBonusVerde As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P48TotBonusVerdeColumn), Me.dt740_009.P48TotBonusVerdeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_009.P48TotBonusVerdeColumn), value, Me.dt740_009.P48TotBonusVerdeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P48TotBonusVerde(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P48TotBonusVerdeColumn), Me.dt740_009.P48TotBonusVerdeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The P49 totals follow the same pattern as the P48 ones, and only the column differs. A
        ''' new rate needs its column in the table and a matching pair of properties here.
        ''' </summary>
        Public Property P49Tot60 As Long
            Get
                ' P49Tot60 comes before P49Tot50 here, and the order carries no meaning. Each
                ' accessor finds its cell through its own column object, not by position.
                Return Me.GetFieldlong(Me(Me.dt740_009.P49Tot60Column), Me.dt740_009.P49Tot60Column.ColumnName)
            End Get
            Set
                ' Each accessor names its column twice, once for the cell and once for the name.
                ' When copying a pair for a new column, change every reference in the getter, the
                ' setter and the overload together. Otherwise a property would read one column
                ' while passing another column's name.
                Me.SetField(Me(Me.dt740_009.P49Tot60Column), value, Me.dt740_009.P49Tot60Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P49Tot60(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P49Tot60Column), Me.dt740_009.P49Tot60Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P49Tot50 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P49Tot50Column), Me.dt740_009.P49Tot50Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_009.P49Tot50Column), value, Me.dt740_009.P49Tot50Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P49Tot50(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P49Tot50Column), Me.dt740_009.P49Tot50Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P49Tot65 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P49Tot65Column), Me.dt740_009.P49Tot65Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_009.P49Tot65Column), value, Me.dt740_009.P49Tot65Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P49Tot65(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P49Tot65Column), Me.dt740_009.P49Tot65Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P49Tot70 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P49Tot70Column), Me.dt740_009.P49Tot70Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_009.P49Tot70Column), value, Me.dt740_009.P49Tot70Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P49Tot70(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P49Tot70Column), Me.dt740_009.P49Tot70Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P49Tot75 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P49Tot75Column), Me.dt740_009.P49Tot75Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_009.P49Tot75Column), value, Me.dt740_009.P49Tot75Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P49Tot75(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P49Tot75Column), Me.dt740_009.P49Tot75Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P49Tot80 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P49Tot80Column), Me.dt740_009.P49Tot80Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_009.P49Tot80Column), value, Me.dt740_009.P49Tot80Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P49Tot80(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P49Tot80Column), Me.dt740_009.P49Tot80Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P49Tot85 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P49Tot85Column), Me.dt740_009.P49Tot85Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_009.P49Tot85Column), value, Me.dt740_009.P49Tot85Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P49Tot85(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P49Tot85Column), Me.dt740_009.P49Tot85Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P49Tot90 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P49Tot90Column), Me.dt740_009.P49Tot90Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_009.P49Tot90Column), value, Me.dt740_009.P49Tot90Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P49Tot90(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P49Tot90Column), Me.dt740_009.P49Tot90Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P49Tot110 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P49Tot110Column), Me.dt740_009.P49Tot110Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_009.P49Tot110Column), value, Me.dt740_009.P49Tot110Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P49Tot110(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P49Tot110Column), Me.dt740_009.P49Tot110Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' P49TotDetrRN is read and written exactly like the rate totals. It is not derived from
        ''' them here, so it changes only when it is set directly.
        ''' </summary>
        Public Property P49TotDetrRN As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P49TotDetrRNColumn), Me.dt740_009.P49TotDetrRNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_009.P49TotDetrRNColumn), value, Me.dt740_009.P49TotDetrRNColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P49TotDetrRN(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P49TotDetrRNColumn), Me.dt740_009.P49TotDetrRNColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This is a separate column from P48TotBonusVerde. Setting one leaves the other unchanged,
        ''' so the P48 and P49 bonus totals can differ.
        ''' </summary>
        Public Property P49TotBonusVerde As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P49TotBonusVerdeColumn), Me.dt740_009.P49TotBonusVerdeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_009.P49TotBonusVerdeColumn), value, Me.dt740_009.P49TotBonusVerdeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P49TotBonusVerde(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P49TotBonusVerdeColumn), Me.dt740_009.P49TotBonusVerdeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumIns_P56 As Long
            Get
                ' The getter returns whatever the column holds. It is not computed from how many
                ' P56 fields are filled in, so it matches them only if callers keep it updated.
                Return Me.GetFieldlong(Me(Me.dt740_009.NumIns_P56Column), Me.dt740_009.NumIns_P56Column.ColumnName)
            End Get
            Set
                ' Any Long is accepted here, including zero and negatives. This contrasts with the
                ' checked P56_Codice and P56_Anno setters below.
                Me.SetField(Me(Me.dt740_009.NumIns_P56Column), value, Me.dt740_009.NumIns_P56Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumIns_P56(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.NumIns_P56Column), Me.dt740_009.NumIns_P56Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Unlike the numeric columns, P56_Codice and P56_Anno have no bolNegative overload and
        ''' check their value in the setter.
        ''' </summary>
        Public Property P56_Codice As Short
            Get
                ' The read is not checked against 0 to 5. A value that reached the column without
                ' going through this setter is returned as it is.
                Return Me.GetFieldShort(Me(Me.dt740_009.P56_CodiceColumn), Me.dt740_009.P56_CodiceColumn.ColumnName)
            End Get
            Set
                ' The check is a substring test on the list text. For a Short only 0 to 5 can
                ' match, because no other number's text occurs in "0|1|2|3|4|5" and a minus sign
                ' never does.
                If ("0|1|2|3|4|5".Contains(value.ToString)) Then
                    ' Worked cases: 3 becomes "3", which is found in the list, so it reaches this
                    ' line. 12 becomes "12", which is not a substring of the list. -1 becomes
                    ' "-1", whose minus sign never appears. Both of those fall through to the
                    ' message.
                    Me.SetField(Me(Me.dt740_009.P56_CodiceColumn), value, Me.dt740_009.P56_CodiceColumn.ColumnName)
                Else
                    ' A rejected value only shows a message box. The column keeps its previous
                    ' value and no exception reaches the caller, so code that sets this property
                    ' cannot tell from the call whether the value was stored.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P56_Codice della tabella 740_009", value.ToString))
                End If
            End Set
        End Property
        
        Public Property P56_Anno As String
            Get
                ' The string is returned as stored. A blank selection can therefore come back
                ' either as four spaces or as an empty string, depending on which one was written.
                Return Me.GetFieldString(Me(Me.dt740_009.P56_AnnoColumn), Me.dt740_009.P56_AnnoColumn.ColumnName)
            End Get
            Set
                ' Empty, or an exact match against the allowed years. The first entry, four spaces, is
                ' the blank choice of the combo next to 2019 to 2024.
                If (value = "" OrElse Array.IndexOf("    |2019|2020|2021|2022|2023|2024".Split("|"c), value) >= 0) Then
                    ' VB's = treats Nothing as equal to "", so a Nothing value passes the first
                    ' test and is handed to SetField. The IndexOf lookup is exact and
                    ' case-sensitive: " 2020" and "2020 " are both rejected. A year outside 2019
                    ' to 2024, such as 2025, is refused until it is added to the list.
                    Me.SetField(Me(Me.dt740_009.P56_AnnoColumn), value, Me.dt740_009.P56_AnnoColumn.ColumnName)
                Else
                    ' As with P56_Codice, a rejected year leaves the column unchanged and the
                    ' setter returns normally.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P56_Anno della tabella 740_009", value))
                End If
            End Set
        End Property
        
        Public Property P56_ImportoSpesa As Decimal
            Get
                ' The property type is Decimal, so a value such as 1234.56 reaches SetField with
                ' its fractional part. The Long properties in this row accept only whole numbers.
                Return Me.GetFieldDec(Me(Me.dt740_009.P56_ImportoSpesaColumn), Me.dt740_009.P56_ImportoSpesaColumn.ColumnName)
            End Get
            Set
                ' No range check. Zero or negative amounts are stored as given, unlike the code
                ' and year.
                Me.SetField(Me(Me.dt740_009.P56_ImportoSpesaColumn), value, Me.dt740_009.P56_ImportoSpesaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P56_ImportoSpesa(bolNegative As Boolean) As Decimal
            Get
                ' This reads the same cell as P56_ImportoSpesa. It uses the three-argument form of
                ' GetFieldDec to pass the flag, mirroring the Long overloads above.
                Return Me.GetFieldDec(Me(Me.dt740_009.P56_ImportoSpesaColumn), Me.dt740_009.P56_ImportoSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Stored as given. Nothing in this row checks its range or applies it to P56_ImportoSpesa.
        ''' </summary>
        Public Property P56_Perc As Decimal
            Get
                ' The getter goes through GetFieldDec, so a percentage such as 12.5 keeps its
                ' fraction. Storing 0.125 instead of 12.5 is equally accepted, because the scale
                ' is not fixed here.
                Return Me.GetFieldDec(Me(Me.dt740_009.P56_PercColumn), Me.dt740_009.P56_PercColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_009.P56_PercColumn), value, Me.dt740_009.P56_PercColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P56_Perc(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_009.P56_PercColumn), Me.dt740_009.P56_PercColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Long, so it holds whole amounts even though the expense and percentage it sits beside
        ''' are Decimal.
        ''' </summary>
        Public Property P56_Importo As Long
            Get
                ' Because the property is Long, any amount a caller derives from the Decimal
                ' expense and percentage has to be turned into a whole number before it is
                ' assigned here. Neither the getter nor the setter does that conversion.
                Return Me.GetFieldlong(Me(Me.dt740_009.P56_ImportoColumn), Me.dt740_009.P56_ImportoColumn.ColumnName)
            End Get
            Set
                ' Any Long is written, including a negative one. No check ties it to
                ' P56_ImportoSpesa times P56_Perc.
                Me.SetField(Me(Me.dt740_009.P56_ImportoColumn), value, Me.dt740_009.P56_ImportoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P56_Importo(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_009.P56_ImportoColumn), Me.dt740_009.P56_ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Separate column from P56_Importo. Setting either one never changes the other, so keeping
        ''' them consistent is up to the caller.
        ''' </summary>
        Public Property P56_ImportoCalc As Long
            Get
                ' This getter reads only its own column. If P56_ImportoCalc is zero or empty, it
                ' does not fall back to P56_Importo, and P56_Importo does not fall back to it.
                Return Me.GetFieldlong(Me(Me.dt740_009.P56_ImportoCalcColumn), Me.dt740_009.P56_ImportoCalcColumn.ColumnName)
            End Get
            Set
                ' Writing here leaves P56_ImportoSpesa and P56_Perc as they are. Changing those
                ' later does not refresh this stored value, so it can fall out of step until a
                ' caller sets it again.
                Me.SetField(Me(Me.dt740_009.P56_ImportoCalcColumn), value, Me.dt740_009.P56_ImportoCalcColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P56_ImportoCalc(bolNegative As Boolean) As Long
            Get
                ' Like the other overloads, this one only reads. A flag passed here affects this
                ' call alone and changes nothing stored in the row.
                Return Me.GetFieldlong(Me(Me.dt740_009.P56_ImportoCalcColumn), Me.dt740_009.P56_ImportoCalcColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
