' Adds typed properties to the row class of the ds740_003 dataset for two parallel groups of
' columns, one with the suffix 2 and one with the suffix 3, plus two columns named with ManMar.
' Each getter reads the cell through Me(column) and passes it, with the same column's ColumnName,
' to a base-class helper picked by the property's type: GetFieldString, GetFieldDec or
' GetFieldShort. Each setter hands the value, the cell and the column name to SetField. Only
' Parent2, Sesso2, Parent3 and Sesso3 check the value against a fixed code list first. Each
' Decimal column also has a read-only overload that takes a Boolean.
Imports System.Data.SqlClient
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_003
    Inherits DataSetBase

    Partial Public Class _740_003Row
        Inherits DataRowBase

#Region "Metodi e proprieta' richiamabili esternamente"
        ''' <summary>
        ''' Every property here takes both the cell and the name from the same dt740_003 column
        ''' object, so renaming or retyping a column means changing only that one reference, and the
        ''' pair stays in step.
        ''' </summary>
        Public Property Parent2() As String
            Get
                Return GetFieldString(Me(dt740_003.Parent2Column), dt740_003.Parent2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The value is looked up among the separate codes of the list. Besides the five
                ' two-character codes and the blank code, only the empty string and Nothing pass; a
                ' fragment such as "F" or "|" is refused. A Nothing value skips the check and is
                ' stored as an empty value, which clears the column.
                If Value <> "" AndAlso Array.IndexOf("  |F |A |FD|F1|1D".Split("|"c), Value) < 0 Then
                    ' Reaching this line means Value is neither Nothing nor empty, so
                    ' Value.ToString cannot fail here. The message names the column, so each copy
                    ' of this check carries its own text.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Parent2 della tabella 740_003", Value.ToString))
                    ' A refused value raises no exception. The column keeps its previous content,
                    ' so a caller can only tell that the set failed by reading the property back.
                    Exit Property
                End If
                ' The match is exact and case-sensitive, as Array.IndexOf compares with
                ' String.Equals. "FD" passes, while "fd" and "F" without its trailing space are
                ' refused.
                SetField(Me(dt740_003.Parent2Column), Value, dt740_003.Parent2Column.ColumnName)
            End Set
        End Property
        Public Property Cognome2() As String
            Get
                Return GetFieldString(Me(dt740_003.Cognome2Column), dt740_003.Cognome2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Unlike Parent2, this column and the other plain string columns get no check in
                ' this setter. Any text, including Nothing, goes straight to SetField.
                SetField(Me(dt740_003.Cognome2Column), Value, dt740_003.Cognome2Column.ColumnName)
            End Set
        End Property
        Public Property Nome2() As String
            Get
                Return GetFieldString(Me(dt740_003.Nome2Column), dt740_003.Nome2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_003.Nome2Column), Value, dt740_003.Nome2Column.ColumnName)
            End Set
        End Property
        Public Property Stampa2() As String
            Get
                Return GetFieldString(Me(dt740_003.Stampa2Column), dt740_003.Stampa2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_003.Stampa2Column), Value, dt740_003.Stampa2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB allows a property to be overloaded by its parameter list. DetrazD2 with no argument
        ''' is the read/write form, and the form below, which takes bolNegative, is read-only.
        ''' </summary>
        Public Property DetrazD2() As Decimal
            Get
                Return GetFieldDec(Me(dt740_003.DetrazD2Column), dt740_003.DetrazD2Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_003.DetrazD2Column), Value, dt740_003.DetrazD2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This reads the same cell as the parameterless DetrazD2, and the only difference is the
        ''' extra bolNegative argument passed to GetFieldDec. Assignments must go through the
        ''' parameterless form.
        ''' </summary>
        Public ReadOnly Property DetrazD2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_003.DetrazD2Column), dt740_003.DetrazD2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' FlagDetr2 sits between the two Decimal amounts but no code here ties it to them. Setting
        ''' it does not change DetrazD2 or DetrazC2.
        ''' </summary>
        Public Property FlagDetr2() As String
            Get
                Return GetFieldString(Me(dt740_003.FlagDetr2Column), dt740_003.FlagDetr2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_003.FlagDetr2Column), Value, dt740_003.FlagDetr2Column.ColumnName)
            End Set
        End Property
        Public Property DetrazC2() As Decimal
            Get
                Return GetFieldDec(Me(dt740_003.DetrazC2Column), dt740_003.DetrazC2Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_003.DetrazC2Column), Value, dt740_003.DetrazC2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DetrazC2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_003.DetrazC2Column), dt740_003.DetrazC2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' DatNas2 is typed String, so the setter itself does no date parsing or format check.
        ''' Whatever text is given is passed on to SetField as-is.
        ''' </summary>
        Public Property DatNas2() As String
            Get
                Return GetFieldString(Me(dt740_003.DatNas2Column), dt740_003.DatNas2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_003.DatNas2Column), Value, dt740_003.DatNas2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' NumMes2Man and NumMes2 are separate Short columns with their own getters and setters.
        ''' Nothing here keeps one in step with the other or limits their range.
        ''' </summary>
        Public Property NumMes2Man() As Short
            Get
                Return GetFieldShort(Me(dt740_003.NumMes2ManColumn), dt740_003.NumMes2ManColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The parameter is Short, so a caller's Integer outside -32768..32767 fails in the
                ' conversion at the call, before SetField runs.
                SetField(Me(dt740_003.NumMes2ManColumn), Value, dt740_003.NumMes2ManColumn.ColumnName)
            End Set
        End Property
        Public Property NumMes2() As Short
            Get
                Return GetFieldShort(Me(dt740_003.NumMes2Column), dt740_003.NumMes2Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_003.NumMes2Column), Value, dt740_003.NumMes2Column.ColumnName)
            End Set
        End Property
        Public Property CodFis2() As String
            Get
                Return GetFieldString(Me(dt740_003.CodFis2Column), dt740_003.CodFis2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_003.CodFis2Column), Value, dt740_003.CodFis2Column.ColumnName)
            End Set
        End Property
        Public Property CodCom2() As String
            Get
                Return GetFieldString(Me(dt740_003.CodCom2Column), dt740_003.CodCom2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_003.CodCom2Column), Value, dt740_003.CodCom2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' For a sex code, setting the value " " (one space) passes the check and is kept as the
        ''' blank code, unlike the empty string.
        ''' </summary>
        Public Property Sesso2() As String
            Get
                Return GetFieldString(Me(dt740_003.Sesso2Column), dt740_003.Sesso2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' This is the same whole-code match as for Parent2. " ", "M" and "F" pass, and so
                ' does the empty string; fragments such as "|" or "M|F" are refused. A Nothing
                ' value skips the check and is stored, which clears the column.
                If Value <> "" AndAlso Array.IndexOf(" |M|F".Split("|"c), Value) < 0 Then
                    ' The column name in this message must match the property. When copying the
                    ' check for a new column, change the text as well as the list.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Sesso2 della tabella 740_003", Value.ToString))
                    Exit Property
                End If
                SetField(Me(dt740_003.Sesso2Column), Value, dt740_003.Sesso2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Affidamento2 and AffidoPre2 are plain string columns with no code-list check, even
        ''' though they sit among the checked columns.
        ''' </summary>
        Public Property Affidamento2() As String
            Get
                Return GetFieldString(Me(dt740_003.Affidamento2Column), dt740_003.Affidamento2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_003.Affidamento2Column), Value, dt740_003.Affidamento2Column.ColumnName)
            End Set
        End Property
        Public Property AffidoPre2() As String
            Get
                Return GetFieldString(Me(dt740_003.AffidoPre2Column), dt740_003.AffidoPre2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_003.AffidoPre2Column), Value, dt740_003.AffidoPre2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' NumMesManMarMax2 and NumMesMarMax2 are independent Short columns. Neither setter
        ''' compares its value with the month counts above.
        ''' </summary>
        Public Property NumMesManMarMax2() As Short
            Get
                Return GetFieldShort(Me(dt740_003.NumMesManMarMax2Column), dt740_003.NumMesManMarMax2Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_003.NumMesManMarMax2Column), Value, dt740_003.NumMesManMarMax2Column.ColumnName)
            End Set
        End Property
        Public Property NumMesMarMax2() As Short
            Get
                Return GetFieldShort(Me(dt740_003.NumMesMarMax2Column), dt740_003.NumMesMarMax2Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_003.NumMesMarMax2Column), Value, dt740_003.NumMesMarMax2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the group-3 copy of Parent2, with the same list "  |F |A |FD|F1|1D". A change to
        ''' the allowed codes has to be made in both copies, or the two groups will accept different
        ''' values.
        ''' </summary>
        Public Property Parent3() As String
            Get
                Return GetFieldString(Me(dt740_003.Parent3Column), dt740_003.Parent3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Split keeps the spaces inside each piece. The first element is two spaces, so a
                ' single space is not in the list and is refused here, while Sesso3 accepts it.
                If Value <> "" AndAlso Array.IndexOf("  |F |A |FD|F1|1D".Split("|"c), Value) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Parent3 della tabella 740_003", Value.ToString))
                    Exit Property
                End If
                ' This runs only when the value passed the check or was empty or Nothing, as for
                ' Parent2.
                SetField(Me(dt740_003.Parent3Column), Value, dt740_003.Parent3Column.ColumnName)
            End Set
        End Property
        Public Property Cognome3() As String
            Get
                Return GetFieldString(Me(dt740_003.Cognome3Column), dt740_003.Cognome3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_003.Cognome3Column), Value, dt740_003.Cognome3Column.ColumnName)
            End Set
        End Property
        Public Property Nome3() As String
            Get
                Return GetFieldString(Me(dt740_003.Nome3Column), dt740_003.Nome3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_003.Nome3Column), Value, dt740_003.Nome3Column.ColumnName)
            End Set
        End Property
        Public Property Stampa3() As String
            Get
                Return GetFieldString(Me(dt740_003.Stampa3Column), dt740_003.Stampa3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_003.Stampa3Column), Value, dt740_003.Stampa3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' DetrazD3 is the group-3 twin of DetrazD2 and reads its own column. The two groups never
        ''' share cells, so writing one group leaves the other as it was.
        ''' </summary>
        Public Property DetrazD3() As Decimal
            Get
                Return GetFieldDec(Me(dt740_003.DetrazD3Column), dt740_003.DetrazD3Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_003.DetrazD3Column), Value, dt740_003.DetrazD3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This read-only overload passes bolNegative on to GetFieldDec exactly as
        ''' DetrazD2(bolNegative) does, but for the group-3 column.
        ''' </summary>
        Public ReadOnly Property DetrazD3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_003.DetrazD3Column), dt740_003.DetrazD3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property FlagDetr3() As String
            Get
                Return GetFieldString(Me(dt740_003.FlagDetr3Column), dt740_003.FlagDetr3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_003.FlagDetr3Column), Value, dt740_003.FlagDetr3Column.ColumnName)
            End Set
        End Property
        Public Property DetrazC3() As Decimal
            Get
                Return GetFieldDec(Me(dt740_003.DetrazC3Column), dt740_003.DetrazC3Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_003.DetrazC3Column), Value, dt740_003.DetrazC3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' DetrazC3 follows the same pair pattern. A new Decimal column would need both the
        ''' read/write property and this read-only overload to match the others.
        ''' </summary>
        Public ReadOnly Property DetrazC3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_003.DetrazC3Column), dt740_003.DetrazC3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' DatNas3, like DatNas2, is stored as text with no check in the setter.
        ''' </summary>
        Public Property DatNas3() As String
            Get
                Return GetFieldString(Me(dt740_003.DatNas3Column), dt740_003.DatNas3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_003.DatNas3Column), Value, dt740_003.DatNas3Column.ColumnName)
            End Set
        End Property
        Public Property NumMes3Man() As Short
            Get
                Return GetFieldShort(Me(dt740_003.NumMes3ManColumn), dt740_003.NumMes3ManColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_003.NumMes3ManColumn), Value, dt740_003.NumMes3ManColumn.ColumnName)
            End Set
        End Property
        Public Property NumMes3() As Short
            Get
                Return GetFieldShort(Me(dt740_003.NumMes3Column), dt740_003.NumMes3Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_003.NumMes3Column), Value, dt740_003.NumMes3Column.ColumnName)
            End Set
        End Property
        Public Property CodFis3() As String
            Get
                Return GetFieldString(Me(dt740_003.CodFis3Column), dt740_003.CodFis3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_003.CodFis3Column), Value, dt740_003.CodFis3Column.ColumnName)
            End Set
        End Property
        Public Property CodCom3() As String
            Get
                Return GetFieldString(Me(dt740_003.CodCom3Column), dt740_003.CodCom3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_003.CodCom3Column), Value, dt740_003.CodCom3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Sesso3 check uses the list " |M|F", the same as Sesso2. Lowercase "m" or "f" is
        ''' refused, because the comparison is case-sensitive.
        ''' </summary>
        Public Property Sesso3() As String
            Get
                Return GetFieldString(Me(dt740_003.Sesso3Column), dt740_003.Sesso3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' If Value is Nothing, it compares equal to "" under VB string rules, so the
                ' Array.IndexOf lookup is skipped and SetField receives Nothing.
                If Value <> "" AndAlso Array.IndexOf(" |M|F".Split("|"c), Value) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Sesso3 della tabella 740_003", Value.ToString))
                    Exit Property
                End If
                ' Sesso3 has the same outcomes as Sesso2. " ", "M", "F", "" and Nothing reach this
                ' line, and anything else stops at Exit Property with the column unchanged.
                SetField(Me(dt740_003.Sesso3Column), Value, dt740_003.Sesso3Column.ColumnName)
            End Set
        End Property
        Public Property Affidamento3() As String
            Get
                Return GetFieldString(Me(dt740_003.Affidamento3Column), dt740_003.Affidamento3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_003.Affidamento3Column), Value, dt740_003.Affidamento3Column.ColumnName)
            End Set
        End Property
        Public Property AffidoPre3() As String
            Get
                Return GetFieldString(Me(dt740_003.AffidoPre3Column), dt740_003.AffidoPre3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_003.AffidoPre3Column), Value, dt740_003.AffidoPre3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' NumMesManMarMax3 is the last group-3 column that has a property in this class. Its
        ''' getter and setter follow the same Short pattern as NumMesManMarMax2.
        ''' </summary>
        Public Property NumMesManMarMax3() As Short
            Get
                Return GetFieldShort(Me(dt740_003.NumMesManMarMax3Column), dt740_003.NumMesManMarMax3Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_003.NumMesManMarMax3Column), Value, dt740_003.NumMesManMarMax3Column.ColumnName)
            End Set
        End Property
#End Region

    End Class

End Class
