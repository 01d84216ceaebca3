Option Strict Off
Option Explicit On

Partial Public Class ds740_609
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_609Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Each accessor names its column object on dt740_609 twice, once as the key for the row
        ''' indexer and once for its ColumnName, so a copied property must change both or it will
        ''' read one column and report another's name.
        ''' </summary>
        Public Property P56_Rata As Short
            Get
                ' The getter hands GetFieldShort the raw cell value and the column name and makes
                ' no list check, so a value put in the column by any route other than this setter
                ' comes back unchanged.
                Return Me.GetFieldShort(Me(Me.dt740_609.P56_RataColumn), Me.dt740_609.P56_RataColumn.ColumnName)
            End Get
            Set
                ' The allowed codes are kept as one pipe-separated string and tested with
                ' Contains. A Short's ToString gives only digits and an optional minus sign, never
                ' a pipe, so only 0, 2 or 3 get through. For example, 1, 23 and -2 are all
                ' rejected.
                If Not ("0|2|3".Contains(value.ToString)) Then                    
                    ' A rejected value raises no exception. A modal message box is shown and the
                    ' setter returns, leaving the column unchanged, so a caller can tell only by
                    ' reading the property back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P56_Rata della tabella 740_609", value.ToString))
                    ' Exit Property is the only thing that keeps SetField from running after the
                    ' message; without it the rejected value would be stored anyway.
                    Exit Property
                End If

                ' This line is reached only after the code passed the list check above, so the
                ' column never receives a value outside 0, 2 or 3 through this property.
                Me.SetField(Of Short)(Me(Me.dt740_609.P56_RataColumn), value, Me.dt740_609.P56_RataColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This text field is read through GetFieldString, which takes no negative flag, so unlike
        ''' the Long and Decimal amounts it has no parameterized read-only overload.
        ''' </summary>
        Public Property P56_Opzione As String
            Get
                ' Like the Short getters, this one returns whatever the base reader produces from
                ' the current cell and adds no checks of its own.
                Return Me.GetFieldString(Me(Me.dt740_609.P56_OpzioneColumn), Me.dt740_609.P56_OpzioneColumn.ColumnName)
            End Get
            Set
                ' The options field has no list check, so any string, empty ones included, is
                ' passed straight to SetField.
                Me.SetField(Of String)(Me(Me.dt740_609.P56_OpzioneColumn), value, Me.dt740_609.P56_OpzioneColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' VB picks between the two P56_ImportoRata forms by argument list only: a call with no
        ''' argument binds here and is writable, while a call with a Boolean binds to the read-only
        ''' form below.
        ''' </summary>
        Public Property P56_ImportoRata As Long
            Get
                ' The parameterless getter always passes False as the last argument to
                ' GetFieldlong. The overload below reads the same column and lets the caller
                ' choose that flag.
                Return Me.GetFieldlong(Me(Me.dt740_609.P56_ImportoRataColumn), Me.dt740_609.P56_ImportoRataColumn.ColumnName, False)
            End Get
            Set
                ' No range or sign check is made before SetField, so any Long, negative values
                ' included, is handed on; the bolNegative flag plays no part in writing.
                Me.SetField(Of Long)(Me(Me.dt740_609.P56_ImportoRataColumn), value, Me.dt740_609.P56_ImportoRataColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This form differs from the property above only by its parameter and has no setter, so
        ''' writes always go through the plain P56_ImportoRata.
        ''' </summary>
        Public ReadOnly Property P56_ImportoRata(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is passed through untouched, so its effect on the returned amount is
                ' decided inside GetFieldlong, and calling this with False makes exactly the same
                ' GetFieldlong call as the plain getter.
                Return Me.GetFieldlong(Me(Me.dt740_609.P56_ImportoRataColumn), Me.dt740_609.P56_ImportoRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' P56_TotRataSpett follows the same pair pattern as P56_ImportoRata and holds its own
        ''' column; nothing in this row sums it or derives it from the instalment amounts.
        ''' </summary>
        Public Property P56_TotRataSpett As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P56_TotRataSpettColumn), Me.dt740_609.P56_TotRataSpettColumn.ColumnName, False)
            End Get
            Set
                ' The total is stored as given, with no check against the other amounts in the
                ' row.
                Me.SetField(Of Long)(Me(Me.dt740_609.P56_TotRataSpettColumn), value, Me.dt740_609.P56_TotRataSpettColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P56_TotRataSpett(ByVal bolNegative As Boolean) As Long
            Get
                ' Passing True or False here changes only how the base reader returns the stored
                ' total, never the column itself.
                Return Me.GetFieldlong(Me(Me.dt740_609.P56_TotRataSpettColumn), Me.dt740_609.P56_TotRataSpettColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' P56_TotRataSpett56 is a separate column from P56_TotRataSpett despite the similar name,
        ''' so writing one never updates the other.
        ''' </summary>
        Public Property P56_TotRataSpett56 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P56_TotRataSpett56Column), Me.dt740_609.P56_TotRataSpett56Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_609.P56_TotRataSpett56Column), value, Me.dt740_609.P56_TotRataSpett56Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P56_TotRataSpett56(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P56_TotRataSpett56Column), Me.dt740_609.P56_TotRataSpett56Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' NumIns_P56C is a Long and has the same read/write and flagged read-only pair as the
        ''' money amounts, so it too can be read with the negative flag.
        ''' </summary>
        Public Property NumIns_P56C As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.NumIns_P56CColumn), Me.dt740_609.NumIns_P56CColumn.ColumnName, False)
            End Get
            Set
                ' The setter does not check that the value is positive or within any bound.
                Me.SetField(Of Long)(Me(Me.dt740_609.NumIns_P56CColumn), value, Me.dt740_609.NumIns_P56CColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NumIns_P56C(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.NumIns_P56CColumn), Me.dt740_609.NumIns_P56CColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P56_ParIva As String
            Get
                ' The getter returns the base reader's result for the column directly, and this
                ' property does no trimming of its own.
                Return Me.GetFieldString(Me(Me.dt740_609.P56_ParIvaColumn), Me.dt740_609.P56_ParIvaColumn.ColumnName)
            End Get
            Set
                ' The VAT number is passed to SetField exactly as given, and this setter applies
                ' no length or format rule.
                Me.SetField(Of String)(Me(Me.dt740_609.P56_ParIvaColumn), value, Me.dt740_609.P56_ParIvaColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' P56_Codice2 accepts a wider list than P56_Rata, though both rely on the same substring
        ''' test against a literal.
        ''' </summary>
        Public Property P56_Codice2 As Short
            Get
                ' As with every coded Short field here, the getter reads back whatever is in the
                ' column without applying the list again.
                Return Me.GetFieldShort(Me(Me.dt740_609.P56_Codice2Column), Me.dt740_609.P56_Codice2Column.ColumnName)
            End Get
            Set
                ' This is the same Contains check as for P56_Rata, with the list 0|2|3|4|5. Code 1
                ' and every two-digit value are rejected.
                If Not ("0|2|3|4|5".Contains(value.ToString)) Then                    
                    ' The rejected value and the column name are both in the message text, which
                    ' must be edited by hand when this block is copied to another field.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P56_Codice2 della tabella 740_609", value.ToString))
                    Exit Property
                End If

                ' Only single-digit strings contained in the list arrive here; for example, 4 is
                ' stored while 1 and 6 are turned away.
                Me.SetField(Of Short)(Me(Me.dt740_609.P56_Codice2Column), value, Me.dt740_609.P56_Codice2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the other coded fields in this row, the year is a String and is checked by exact
        ''' entry match, not by substring, so one entry appearing inside another does not widen what
        ''' is accepted.
        ''' </summary>
        Public Property P56_Anno2 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_609.P56_Anno2Column), Me.dt740_609.P56_Anno2Column.ColumnName)
            End Get
            Set
                ' The list holds a four-space entry next to the years 2019 to 2024, so a blank
                ' year written as four spaces is accepted and stored.
                If value <> "" AndAlso Array.IndexOf("    |2019|2020|2021|2022|2023|2024".Split("|"c), value) < 0 Then                    
                    ' Array.IndexOf compares whole entries exactly, so "2019 " or "19" is rejected
                    ' even though both occur inside the list string.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P56_Anno2 della tabella 740_609", value))
                    Exit Property
                End If

                ' An empty string skips the list check because the If tests value <> "" first, and
                ' so does Nothing, which VB string comparison treats as equal to an empty string;
                ' both are passed to SetField.
                Me.SetField(Of String)(Me(Me.dt740_609.P56_Anno2Column), value, Me.dt740_609.P56_Anno2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This amount is Decimal and read with GetFieldDec, while the other amounts in this row
        ''' are Long. The generic argument given to SetField has to stay in step with the property
        ''' type.
        ''' </summary>
        Public Property P56_ImportoSpesa2 As Decimal
            Get
                ' The Decimal reader takes the same negative flag as GetFieldlong, and the plain
                ' getter always passes False.
                Return Me.GetFieldDec(Me(Me.dt740_609.P56_ImportoSpesa2Column), Me.dt740_609.P56_ImportoSpesa2Column.ColumnName, False)
            End Get
            Set
                ' This property does no rounding before SetField; any limit on scale is left to
                ' the column or the base class.
                Me.SetField(Of Decimal)(Me(Me.dt740_609.P56_ImportoSpesa2Column), value, Me.dt740_609.P56_ImportoSpesa2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P56_ImportoSpesa2(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The flagged read returns Decimal like the plain property, not Long like the
                ' neighbouring amount overloads.
                Return Me.GetFieldDec(Me(Me.dt740_609.P56_ImportoSpesa2Column), Me.dt740_609.P56_ImportoSpesa2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' P56_ImportoCalc2 sits next to the Decimal expense but is a Long column; this row does no
        ''' conversion between the two.
        ''' </summary>
        Public Property P56_ImportoCalc2 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P56_ImportoCalc2Column), Me.dt740_609.P56_ImportoCalc2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_609.P56_ImportoCalc2Column), value, Me.dt740_609.P56_ImportoCalc2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P56_ImportoCalc2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P56_ImportoCalc2Column), Me.dt740_609.P56_ImportoCalc2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' P56_Per2C4 uses the list 0|1|2|3; for example, 1 gives "1", which the list contains, so
        ''' it is stored, while 4 gives "4", which it does not, so a message is shown instead.
        ''' </summary>
        Public Property P56_Per2C4 As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_609.P56_Per2C4Column), Me.dt740_609.P56_Per2C4Column.ColumnName)
            End Get
            Set
                ' This is the only coded field in this row whose list includes 1, so the accepted
                ' codes are 0 to 3.
                If Not ("0|1|2|3".Contains(value.ToString)) Then                    
                    ' The Contains test on the literal is the whole check, with no separate range
                    ' comparison, so the list string alone decides what is allowed.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P56_Per2C4 della tabella 740_609", value.ToString))
                    Exit Property
                End If

                ' A value that reaches this line is one of 0 to 3.
                Me.SetField(Of Short)(Me(Me.dt740_609.P56_Per2C4Column), value, Me.dt740_609.P56_Per2C4Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' P56_Rata2 repeats P56_Rata for the second group of fields, with its own literal list
        ''' that must be kept equal to the first by hand.
        ''' </summary>
        Public Property P56_Rata2 As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_609.P56_Rata2Column), Me.dt740_609.P56_Rata2Column.ColumnName)
            End Get
            Set
                ' This uses the same list as P56_Rata, so only 0, 2 or 3 are written and anything
                ' else leaves the column unchanged.
                If Not ("0|2|3".Contains(value.ToString)) Then                    
                    ' The message names P56_Rata2, so it tells the user which of the two
                    ' instalment fields refused the value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P56_Rata2 della tabella 740_609", value.ToString))
                    Exit Property
                End If

                Me.SetField(Of Short)(Me(Me.dt740_609.P56_Rata2Column), value, Me.dt740_609.P56_Rata2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' P56_Opzione2 mirrors P56_Opzione: text with no list check and no flagged overload.
        ''' </summary>
        Public Property P56_Opzione2 As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_609.P56_Opzione2Column), Me.dt740_609.P56_Opzione2Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_609.P56_Opzione2Column), value, Me.dt740_609.P56_Opzione2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The second-group instalment amount keeps the same pair pattern as P56_ImportoRata and
        ''' reads its own column.
        ''' </summary>
        Public Property P56_ImportoRata2 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P56_ImportoRata2Column), Me.dt740_609.P56_ImportoRata2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_609.P56_ImportoRata2Column), value, Me.dt740_609.P56_ImportoRata2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P56_ImportoRata2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P56_ImportoRata2Column), Me.dt740_609.P56_ImportoRata2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The four P56_TotRSpet110 fields, with and without c and ending in _4 or _5, are four
        ''' independent columns; none is computed from another here.
        ''' </summary>
        Public Property P56_TotRSpet110_4 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P56_TotRSpet110_4Column), Me.dt740_609.P56_TotRSpet110_4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_609.P56_TotRSpet110_4Column), value, Me.dt740_609.P56_TotRSpet110_4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P56_TotRSpet110_4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P56_TotRSpet110_4Column), Me.dt740_609.P56_TotRSpet110_4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P56_TotRSpet110c_4 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P56_TotRSpet110c_4Column), Me.dt740_609.P56_TotRSpet110c_4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_609.P56_TotRSpet110c_4Column), value, Me.dt740_609.P56_TotRSpet110c_4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P56_TotRSpet110c_4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P56_TotRSpet110c_4Column), Me.dt740_609.P56_TotRSpet110c_4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P56_TotRSpet110_5 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P56_TotRSpet110_5Column), Me.dt740_609.P56_TotRSpet110_5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_609.P56_TotRSpet110_5Column), value, Me.dt740_609.P56_TotRSpet110_5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P56_TotRSpet110_5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P56_TotRSpet110_5Column), Me.dt740_609.P56_TotRSpet110_5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P56_TotRSpet110c_5 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P56_TotRSpet110c_5Column), Me.dt740_609.P56_TotRSpet110c_5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_609.P56_TotRSpet110c_5Column), value, Me.dt740_609.P56_TotRSpet110c_5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P56_TotRSpet110c_5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P56_TotRSpet110c_5Column), Me.dt740_609.P56_TotRSpet110c_5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' P56_TotRataSpe110_4 and _5 differ only slightly in name from P56_TotRSpet110_4 and _5,
        ''' but each pair of accessors points at its own column object, which is worth checking when
        ''' copying one.
        ''' </summary>
        Public Property P56_TotRataSpe110_4 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P56_TotRataSpe110_4Column), Me.dt740_609.P56_TotRataSpe110_4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_609.P56_TotRataSpe110_4Column), value, Me.dt740_609.P56_TotRataSpe110_4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P56_TotRataSpe110_4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P56_TotRataSpe110_4Column), Me.dt740_609.P56_TotRataSpe110_4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P56_TotRataSpe110_5 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P56_TotRataSpe110_5Column), Me.dt740_609.P56_TotRataSpe110_5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_609.P56_TotRataSpe110_5Column), value, Me.dt740_609.P56_TotRataSpe110_5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P56_TotRataSpe110_5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P56_TotRataSpe110_5Column), Me.dt740_609.P56_TotRataSpe110_5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' P56_TotRataSpett2 is the second-group counterpart of P56_TotRataSpett and, like it, is
        ''' stored without any check.
        ''' </summary>
        Public Property P56_TotRataSpett2 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P56_TotRataSpett2Column), Me.dt740_609.P56_TotRataSpett2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_609.P56_TotRataSpett2Column), value, Me.dt740_609.P56_TotRataSpett2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P56_TotRataSpett2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P56_TotRataSpett2Column), Me.dt740_609.P56_TotRataSpett2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' P56_TotRSpet90 carries no Overloads keyword while P56_TotRSpet90_56 below does; each
        ''' compiles because the overloads of one name agree among themselves.
        ''' </summary>
        Public Property P56_TotRSpet90 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P56_TotRSpet90Column), Me.dt740_609.P56_TotRSpet90Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_609.P56_TotRSpet90Column), value, Me.dt740_609.P56_TotRSpet90Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P56_TotRSpet90(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_609.P56_TotRSpet90Column), Me.dt740_609.P56_TotRSpet90Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Overloads is required here because the flagged read-only form of P56_TotRSpet90_56,
        ''' declared in the second part of this partial class, also carries it, and VB rejects a mix
        ''' of overloads with and without the keyword.
        ''' </summary>
        Public Overloads Property P56_TotRSpet90_56 As Long
            Get
                ' The plain getter passes False, so only the flagged overload in the other part
                ' can read this column with the flag set.
                Return Me.GetFieldlong(Me(Me.dt740_609.P56_TotRSpet90_56Column), Me.dt740_609.P56_TotRSpet90_56Column.ColumnName, False)
            End Get
            Set
                ' Writes reach this column only through this setter, because the flagged form
                ' declared elsewhere in the class is read-only.
                Me.SetField(Of Long)(Me(Me.dt740_609.P56_TotRSpet90_56Column), value, Me.dt740_609.P56_TotRSpet90_56Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
