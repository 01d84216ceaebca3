' Typed row accessors that map each property of a row onto one column, reading and writing through
' helpers inherited from the row base type. Every getter looks up the cell with Me.Item on the
' column object held by dt740_003. It passes that raw value plus the column name to
' GetFieldString, GetFieldShort or GetFieldDec. Every setter passes the current cell, the new
' value and the column name to SetField. Four string setters first check the value against a fixed
' list of codes and show a message box instead of storing when it is not found. Decimal columns
' also get a read-only overload that forwards a caller-chosen bolNegative flag.
Partial Public Class ds740_003
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _740_003Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' CodCom13 checks no code list, unlike the Sesso and Parent setters, so any text,
        ''' including an empty one, goes straight to SetField.
        ''' </summary>
        Public Property CodCom13() As String
            Get
                ' The cell is fetched by column object and its raw value handed to GetFieldString,
                ' so any conversion to String happens in that helper; the getter itself does no
                ' trimming.
                Return Me.GetFieldString(Me.Item(Me.dt740_003.CodCom13Column), Me.dt740_003.CodCom13Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField gets the cell's current value as its first argument and the new value
                ' as its second, so the base helper sees both; the property adds no logic of its
                ' own.
                Me.SetField(Me.Item(Me.dt740_003.CodCom13Column), Value, Me.dt740_003.CodCom13Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The list " |M|F" splits into three codes: a single space, "M" and "F". Matching uses the
        ''' default string equality of Array.IndexOf, so it is case-sensitive: "m" or " M" is
        ''' refused. The list is split again on every assignment, so there is no shared array
        ''' between calls.
        ''' </summary>
        Public Property Sesso13() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_003.Sesso13Column), Me.dt740_003.Sesso13Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The check matches the value against single codes of the list, not as a substring
                ' of the whole text. An empty string skips the check, so it passes and is stored.
                ' Fragments such as "M|F" or "|" are refused. A Nothing value also skips the check,
                ' so it is stored as an empty value and clears the column.
                If Value <> "" AndAlso Array.IndexOf(" |M|F".Split("|"c), Value) < 0 Then
                    ' Value cannot be Nothing here, because Nothing compares equal to "" in the
                    ' first test, so Value.ToString raises no exception. The rejection does not
                    ' throw: the setter returns normally and the column keeps its previous value,
                    ' so a caller that needs to know must read the property back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Sesso13 della tabella 740_003", Value.ToString))
                Else
                    ' Reached for a listed code, for "" and for Nothing; the value is passed on
                    ' unchanged, with no trimming or upper-casing.
                    Me.SetField(Me.Item(Me.dt740_003.Sesso13Column), Value, Me.dt740_003.Sesso13Column.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Affidamento13 and AffidoPre13 take any text, since no code list guards them even though
        ''' they sit beside the checked Sesso13.
        ''' </summary>
        Public Property Affidamento13() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_003.Affidamento13Column), Me.dt740_003.Affidamento13Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt740_003.Affidamento13Column), Value, Me.dt740_003.Affidamento13Column.ColumnName)
            End Set
        End Property
        Public Property AffidoPre13() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_003.AffidoPre13Column), Me.dt740_003.AffidoPre13Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt740_003.AffidoPre13Column), Value, Me.dt740_003.AffidoPre13Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Short columns hold -32768 to 32767. A caller holding an Integer such as 40000 fails in
        ''' the conversion to Short before this setter runs, so no range check is needed or done
        ''' here.
        ''' </summary>
        Public Property NumMesManMarMax13() As Short
            Get
                ' GetFieldShort receives the raw cell, so how an empty cell becomes a number is
                ' decided in that helper, not here.
                Return Me.GetFieldShort(Me.Item(Me.dt740_003.NumMesManMarMax13Column), Me.dt740_003.NumMesManMarMax13Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(Me.dt740_003.NumMesManMarMax13Column), Value, Me.dt740_003.NumMesManMarMax13Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' NumMesMarMax13 and NumMesManMarMax13 are separate columns; nothing here keeps one
        ''' consistent with the other.
        ''' </summary>
        Public Property NumMesMarMax13() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_003.NumMesMarMax13Column), Me.dt740_003.NumMesMarMax13Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(Me.dt740_003.NumMesMarMax13Column), Value, Me.dt740_003.NumMesMarMax13Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Matching is exact and case-sensitive, so a value trimmed elsewhere, such as "A", or
        ''' lower-cased, such as "fd", is refused; it must be padded to two characters and
        ''' upper-cased before assignment.
        ''' </summary>
        Public Property Parent14() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_003.Parent14Column), Me.dt740_003.Parent14Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Codes in this list are padded to two characters, so single-letter codes carry a
                ' trailing space and the blank code is two spaces. Each code is matched whole, so
                ' "F" or "F |A" is refused, while an empty string passes and is stored exactly as
                ' given.
                If Value <> "" AndAlso Array.IndexOf("  |F |A |FD|F1|1D".Split("|"c), Value) < 0 Then
                    ' The row keeps whatever Parent14 held before; the message box blocks until
                    ' the user dismisses it, and the setter then returns without storing.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Parent14 della tabella 740_003", Value.ToString))
                Else
                    Me.SetField(Me.Item(Me.dt740_003.Parent14Column), Value, Me.dt740_003.Parent14Column.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Cognome14 and Nome14 are plain text columns with no length or content check at this
        ''' level.
        ''' </summary>
        Public Property Cognome14() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_003.Cognome14Column), Me.dt740_003.Cognome14Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt740_003.Cognome14Column), Value, Me.dt740_003.Cognome14Column.ColumnName)
            End Set
        End Property
        Public Property Nome14() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_003.Nome14Column), Me.dt740_003.Nome14Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt740_003.Nome14Column), Value, Me.dt740_003.Nome14Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Stampa14 is stored as given, with no list of allowed codes.
        ''' </summary>
        Public Property Stampa14() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_003.Stampa14Column), Me.dt740_003.Stampa14Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt740_003.Stampa14Column), Value, Me.dt740_003.Stampa14Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The read-write form always passes False as bolNegative, so reading DetrazD14 gives the
        ''' same result as DetrazD14(False).
        ''' </summary>
        Public Property DetrazD14() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_003.DetrazD14Column), Me.dt740_003.DetrazD14Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt740_003.DetrazD14Column), Value, Me.dt740_003.DetrazD14Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The property is overloaded by its parameter list: DetrazD14 with no argument binds to
        ''' the read-write form. Only this form lets the caller choose bolNegative, and it has no
        ''' setter, so writes always go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property DetrazD14(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The flag is forwarded unchanged to GetFieldDec; how it alters the returned
                ' amount is decided there.
                Return Me.GetFieldDec(Me.Item(Me.dt740_003.DetrazD14Column), Me.dt740_003.DetrazD14Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' FlagDetr14 is a free string; nothing here ties it to DetrazD14 or DetrazC14, so setting
        ''' one leaves the others as they were.
        ''' </summary>
        Public Property FlagDetr14() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_003.FlagDetr14Column), Me.dt740_003.FlagDetr14Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt740_003.FlagDetr14Column), Value, Me.dt740_003.FlagDetr14Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same pattern as DetrazD14: the read-write form fixes bolNegative to False, and the
        ''' stored Decimal is written exactly as given.
        ''' </summary>
        Public Property DetrazC14() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_003.DetrazC14Column), Me.dt740_003.DetrazC14Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt740_003.DetrazC14Column), Value, Me.dt740_003.DetrazC14Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only companion of DetrazC14 that lets the caller pass bolNegative through to
        ''' GetFieldDec.
        ''' </summary>
        Public ReadOnly Property DetrazC14(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_003.DetrazC14Column), Me.dt740_003.DetrazC14Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' DatNas14 is kept as text: no date parsing or format check happens here, so any string,
        ''' including one that is not a date, is stored.
        ''' </summary>
        Public Property DatNas14() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_003.DatNas14Column), Me.dt740_003.DatNas14Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt740_003.DatNas14Column), Value, Me.dt740_003.DatNas14Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' NumMes14Man and NumMes14 are independent Short columns; the setter of one never touches
        ''' the other.
        ''' </summary>
        Public Property NumMes14Man() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_003.NumMes14ManColumn), Me.dt740_003.NumMes14ManColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(Me.dt740_003.NumMes14ManColumn), Value, Me.dt740_003.NumMes14ManColumn.ColumnName)
            End Set
        End Property
        Public Property NumMes14() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_003.NumMes14Column), Me.dt740_003.NumMes14Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(Me.dt740_003.NumMes14Column), Value, Me.dt740_003.NumMes14Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' CodFis14 takes any text; no length, character or checksum check is done before SetField.
        ''' </summary>
        Public Property CodFis14() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_003.CodFis14Column), Me.dt740_003.CodFis14Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt740_003.CodFis14Column), Value, Me.dt740_003.CodFis14Column.ColumnName)
            End Set
        End Property
        Public Property CodCom14() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_003.CodCom14Column), Me.dt740_003.CodCom14Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt740_003.CodCom14Column), Value, Me.dt740_003.CodCom14Column.ColumnName)
            End Set
        End Property
        Public Property Sesso14() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_003.Sesso14Column), Me.dt740_003.Sesso14Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Same rule as Sesso13: a whole code of " |M|F", the empty string or Nothing is
                ' accepted. Anything else is reported and not stored.
                If Value <> "" AndAlso Array.IndexOf(" |M|F".Split("|"c), Value) < 0 Then
                    ' As with Sesso13, a refused value is only reported: the setter returns
                    ' without storing and without throwing.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Sesso14 della tabella 740_003", Value.ToString))
                Else
                    Me.SetField(Me.Item(Me.dt740_003.Sesso14Column), Value, Me.dt740_003.Sesso14Column.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Affidamento14 and AffidoPre14 are free text like their group 13 counterparts.
        ''' </summary>
        Public Property Affidamento14() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_003.Affidamento14Column), Me.dt740_003.Affidamento14Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt740_003.Affidamento14Column), Value, Me.dt740_003.Affidamento14Column.ColumnName)
            End Set
        End Property
        Public Property AffidoPre14() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_003.AffidoPre14Column), Me.dt740_003.AffidoPre14Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt740_003.AffidoPre14Column), Value, Me.dt740_003.AffidoPre14Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The two Short "Max" columns of group 14 repeat the group 13 pair, with the same lack of
        ''' cross-checking.
        ''' </summary>
        Public Property NumMesManMarMax14() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_003.NumMesManMarMax14Column), Me.dt740_003.NumMesManMarMax14Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(Me.dt740_003.NumMesManMarMax14Column), Value, Me.dt740_003.NumMesManMarMax14Column.ColumnName)
            End Set
        End Property
        Public Property NumMesMarMax14() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_003.NumMesMarMax14Column), Me.dt740_003.NumMesMarMax14Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(Me.dt740_003.NumMesMarMax14Column), Value, Me.dt740_003.NumMesMarMax14Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The two-character list is repeated literally in Parent14 and Parent15, as " |M|F" is in
        ''' both Sesso setters, so a change to a list must be made in every copy or the columns will
        ''' accept different codes.
        ''' </summary>
        Public Property Parent15() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_003.Parent15Column), Me.dt740_003.Parent15Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Same list and rule as Parent14. A rejected value is reported in a
                ' message box and not stored.
                If Value <> "" AndAlso Array.IndexOf("  |F |A |FD|F1|1D".Split("|"c), Value) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Parent15 della tabella 740_003", Value.ToString))
                Else
                    Me.SetField(Me.Item(Me.dt740_003.Parent15Column), Value, Me.dt740_003.Parent15Column.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Cognome15 and Nome15 repeat the unchecked text columns of group 14.
        ''' </summary>
        Public Property Cognome15() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_003.Cognome15Column), Me.dt740_003.Cognome15Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt740_003.Cognome15Column), Value, Me.dt740_003.Cognome15Column.ColumnName)
            End Set
        End Property
        Public Property Nome15() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_003.Nome15Column), Me.dt740_003.Nome15Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt740_003.Nome15Column), Value, Me.dt740_003.Nome15Column.ColumnName)
            End Set
        End Property
        Public Property Stampa15() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_003.Stampa15Column), Me.dt740_003.Stampa15Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt740_003.Stampa15Column), Value, Me.dt740_003.Stampa15Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' As in group 14, the parameterless form passes False as bolNegative to GetFieldDec.
        ''' </summary>
        Public Property DetrazD15() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_003.DetrazD15Column), Me.dt740_003.DetrazD15Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt740_003.DetrazD15Column), Value, Me.dt740_003.DetrazD15Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload of DetrazD15 that forwards the caller's bolNegative; it cannot be assigned.
        ''' </summary>
        Public ReadOnly Property DetrazD15(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_003.DetrazD15Column), Me.dt740_003.DetrazD15Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property FlagDetr15() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_003.FlagDetr15Column), Me.dt740_003.FlagDetr15Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt740_003.FlagDetr15Column), Value, Me.dt740_003.FlagDetr15Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' DetrazC15 repeats the DetrazC14 pair: the read-write form fixes the flag to False.
        ''' </summary>
        Public Property DetrazC15() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_003.DetrazC15Column), Me.dt740_003.DetrazC15Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt740_003.DetrazC15Column), Value, Me.dt740_003.DetrazC15Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DetrazC15(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_003.DetrazC15Column), Me.dt740_003.DetrazC15Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' DatNas15 is text and gets no date validation, like DatNas14.
        ''' </summary>
        Public Property DatNas15() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_003.DatNas15Column), Me.dt740_003.DatNas15Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt740_003.DatNas15Column), Value, Me.dt740_003.DatNas15Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' NumMes15Man and NumMes15 are independent Short columns, set and read with no relation
        ''' enforced between them.
        ''' </summary>
        Public Property NumMes15Man() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_003.NumMes15ManColumn), Me.dt740_003.NumMes15ManColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(Me.dt740_003.NumMes15ManColumn), Value, Me.dt740_003.NumMes15ManColumn.ColumnName)
            End Set
        End Property
        Public Property NumMes15() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_003.NumMes15Column), Me.dt740_003.NumMes15Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The value has already been converted to Short by the caller, so SetField
                ' receives a number within the Short range.
                Me.SetField(Me.Item(Me.dt740_003.NumMes15Column), Value, Me.dt740_003.NumMes15Column.ColumnName)
            End Set
        End Property

    End Class
End Class
