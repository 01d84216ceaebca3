' Exposes the columns of one row of dt740_003 as typed properties, grouped by the numeric suffix
' at the end of each name (9, 10, 11). Each getter reads the cell through the row's indexer using
' the column object from dt740_003. It passes that cell and the column name to a typed helper
' inherited from DataRowBase: GetFieldString, GetFieldShort or GetFieldDec. Each setter passes the
' new value and the column name to SetField. Only Parent10, Sesso10 and Parent11 check the value
' first. They compare it against a fixed list, and a rejected value only raises a message box and
' leaves the cell as it was.
Option Strict On
Option Explicit On


Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds740_003
    Inherits DataSetBase


    Partial Public Class _740_003Row
        Inherits DataRowBase


        ''' <summary>
        ''' The plain properties all follow this shape. The setter forwards whatever it receives to
        ''' SetField without any check, so any string, including Nothing, reaches the base class.
        ''' </summary>
        Public Property Affidamento9() As String
            Get
                ' The cell and the name passed alongside it both come from the same column object
                ' of dt740_003, so the two arguments cannot drift apart.
                Return Me.GetFieldString(Me(dt740_003.Affidamento9Column), dt740_003.Affidamento9Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_003.Affidamento9Column), Value, dt740_003.Affidamento9Column.ColumnName)
            End Set
        End Property

        Public Property AffidoPre9() As String
            Get
                Return Me.GetFieldString(Me(dt740_003.AffidoPre9Column), dt740_003.AffidoPre9Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_003.AffidoPre9Column), Value, dt740_003.AffidoPre9Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is a Short column, read through GetFieldShort. Under Option Strict On, callers
        ''' holding an Integer must convert it explicitly before assigning.
        ''' </summary>
        Public Property NumMesManMarMax9() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_003.NumMesManMarMax9Column), dt740_003.NumMesManMarMax9Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_003.NumMesManMarMax9Column), Value, dt740_003.NumMesManMarMax9Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumMesMarMax9 is a separate column from NumMesManMarMax9. Nothing in this class keeps
        ''' the two related, so setting one leaves the other untouched.
        ''' </summary>
        Public Property NumMesMarMax9() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_003.NumMesMarMax9Column), dt740_003.NumMesMarMax9Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_003.NumMesMarMax9Column), Value, dt740_003.NumMesMarMax9Column.ColumnName)
            End Set
        End Property

        Public Property Parent10() As String
            Get
                ' The getter applies no list check. Whatever GetFieldString returns for the cell
                ' is handed back, even if it is not one of the codes the setter allows.
                Return Me.GetFieldString(Me(dt740_003.Parent10Column), dt740_003.Parent10Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The permitted relationship codes sit in one pipe-separated string, matched
                ' code by code, so every code is laid out as two characters. The blank
                ' entry is two spaces, and the one-letter codes F and A carry a trailing
                ' space. A new code must follow the same two-character layout and be appended
                ' after a pipe. Parent11 holds the identical list, so both strings have to
                ' change together.
                If (Value = "" OrElse Array.IndexOf("  |F |A |FD|F1|1D".Split("|"c), Value) >= 0) Then
                    ' Value = "" is also True when Value is Nothing, because Visual Basic string
                    ' comparison treats Nothing as empty, so a null assignment reaches SetField.
                    ' Array.IndexOf matches whole strings and is case-sensitive. For example, "FD"
                    ' is stored, while "F" (one character), "fd" or "D1" miss and fall through to
                    ' the message.
                    Me.SetField(Me(dt740_003.Parent10Column), Value, dt740_003.Parent10Column.ColumnName)
                Else
                    ' A rejection raises no exception, so the caller cannot tell the assignment
                    ' was refused and the column keeps its previous value. Nothing never reaches
                    ' this branch, so Value.ToString always has a string to work on.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Parent10 della tabella 740_003", Value.ToString))
                End If
            End Set
        End Property

        Public Property Cognome10() As String
            Get
                Return Me.GetFieldString(Me(dt740_003.Cognome10Column), dt740_003.Cognome10Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_003.Cognome10Column), Value, dt740_003.Cognome10Column.ColumnName)
            End Set
        End Property

        Public Property Nome10() As String
            Get
                Return Me.GetFieldString(Me(dt740_003.Nome10Column), dt740_003.Nome10Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_003.Nome10Column), Value, dt740_003.Nome10Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Unlike Parent10, this setter accepts any text.
        ''' </summary>
        Public Property Stampa10() As String
            Get
                Return Me.GetFieldString(Me(dt740_003.Stampa10Column), dt740_003.Stampa10Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_003.Stampa10Column), Value, dt740_003.Stampa10Column.ColumnName)
            End Set
        End Property

        Public Property DetrazD10() As Decimal
            Get
                ' The parameterless form always passes False as the third argument of GetFieldDec.
                ' Callers that need the other behaviour must use the overload below.
                Return Me.GetFieldDec(Me(dt740_003.DetrazD10Column), dt740_003.DetrazD10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Only the parameterless DetrazD10 has a setter, so writes always go through this
                ' form.
                Me.SetField(Me(dt740_003.DetrazD10Column), Value, dt740_003.DetrazD10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DetrazD10(ByVal bolNegative As Boolean) As Decimal
            Get
                ' bolNegative goes straight to GetFieldDec, so DetrazD10(False) reads the same as
                ' DetrazD10. Visual Basic tells the two properties apart by argument count.
                Return Me.GetFieldDec(Me(dt740_003.DetrazD10Column), dt740_003.DetrazD10Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' FlagDetr10 is a plain string column. No code here ties its value to DetrazD10 or
        ''' DetrazC10.
        ''' </summary>
        Public Property FlagDetr10() As String
            Get
                Return Me.GetFieldString(Me(dt740_003.FlagDetr10Column), dt740_003.FlagDetr10Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_003.FlagDetr10Column), Value, dt740_003.FlagDetr10Column.ColumnName)
            End Set
        End Property

        Public Property DetrazC10() As Decimal
            Get
                ' This getter works like DetrazD10: it passes False as the flag by default, and
                ' the read-only overload below takes the flag from the caller.
                Return Me.GetFieldDec(Me(dt740_003.DetrazC10Column), dt740_003.DetrazC10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_003.DetrazC10Column), Value, dt740_003.DetrazC10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DetrazC10(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_003.DetrazC10Column), dt740_003.DetrazC10Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DatNas10() As String
            Get
                ' The date is held as a String, and neither the getter nor the setter checks its
                ' format. Any text is stored, and parsing is left to whoever reads it.
                Return Me.GetFieldString(Me(dt740_003.DatNas10Column), dt740_003.DatNas10Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_003.DatNas10Column), Value, dt740_003.DatNas10Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumMes10Man and NumMes10 are independent Short columns. Assigning one never updates the
        ''' other.
        ''' </summary>
        Public Property NumMes10Man() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_003.NumMes10ManColumn), dt740_003.NumMes10ManColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_003.NumMes10ManColumn), Value, dt740_003.NumMes10ManColumn.ColumnName)
            End Set
        End Property

        Public Property NumMes10() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_003.NumMes10Column), dt740_003.NumMes10Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_003.NumMes10Column), Value, dt740_003.NumMes10Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodFis10 and CodCom10 are stored as given, with no length or character check.
        ''' </summary>
        Public Property CodFis10() As String
            Get
                Return Me.GetFieldString(Me(dt740_003.CodFis10Column), dt740_003.CodFis10Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_003.CodFis10Column), Value, dt740_003.CodFis10Column.ColumnName)
            End Set
        End Property

        Public Property CodCom10() As String
            Get
                Return Me.GetFieldString(Me(dt740_003.CodCom10Column), dt740_003.CodCom10Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_003.CodCom10Column), Value, dt740_003.CodCom10Column.ColumnName)
            End Set
        End Property

        Public Property Sesso10() As String
            Get
                Return Me.GetFieldString(Me(dt740_003.Sesso10Column), dt740_003.Sesso10Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Sex codes use the same pipe-separated whole-code match, but with one-character
                ' codes. Here the blank entry is a single space, not the two spaces used for
                ' relationship codes.
                If Value = "" OrElse Array.IndexOf(" |M|F".Split("|"c), Value) >= 0 Then
                    ' Examples: " ", "M" and "F" are stored, and Nothing passes through the empty
                    ' test. "m" fails because the match is case-sensitive, and "  " (two spaces)
                    ' fails because only the single-space blank is listed.
                    Me.SetField(Me(dt740_003.Sesso10Column), Value, dt740_003.Sesso10Column.ColumnName)
                Else
                    ' As with Parent10, a rejection is only shown to the user. The caller sees no
                    ' error and Sesso10 keeps its old value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Sesso10 della tabella 740_003", Value.ToString))
                End If
            End Set
        End Property

        ''' <summary>
        ''' From here on, the columns with suffix 10 repeat the layout of the suffix 9 columns, with
        ''' the same types and the same unchecked setters.
        ''' </summary>
        Public Property Affidamento10() As String
            Get
                Return Me.GetFieldString(Me(dt740_003.Affidamento10Column), dt740_003.Affidamento10Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_003.Affidamento10Column), Value, dt740_003.Affidamento10Column.ColumnName)
            End Set
        End Property

        Public Property AffidoPre10() As String
            Get
                Return Me.GetFieldString(Me(dt740_003.AffidoPre10Column), dt740_003.AffidoPre10Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_003.AffidoPre10Column), Value, dt740_003.AffidoPre10Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the suffix 10 counterpart of NumMesManMarMax9, read and written as Short with no
        ''' range check.
        ''' </summary>
        Public Property NumMesManMarMax10() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_003.NumMesManMarMax10Column), dt740_003.NumMesManMarMax10Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_003.NumMesManMarMax10Column), Value, dt740_003.NumMesManMarMax10Column.ColumnName)
            End Set
        End Property

        Public Property NumMesMarMax10() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_003.NumMesMarMax10Column), dt740_003.NumMesMarMax10Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_003.NumMesMarMax10Column), Value, dt740_003.NumMesMarMax10Column.ColumnName)
            End Set
        End Property

        Public Property Parent11() As String
            Get
                Return Me.GetFieldString(Me(dt740_003.Parent11Column), dt740_003.Parent11Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The code list here is typed out a second time rather than shared with Parent10.
                ' Adding or removing a code in one setter does not affect the other. For example,
                ' "1D" is accepted in both columns today only because both strings contain it.
                If (Value = "" OrElse Array.IndexOf("  |F |A |FD|F1|1D".Split("|"c), Value) >= 0) Then
                    Me.SetField(Me(dt740_003.Parent11Column), Value, dt740_003.Parent11Column.ColumnName)
                Else
                    ' The message text names Parent11 explicitly. When this setter is copied for
                    ' another column, the column name inside the text must change along with the
                    ' column object.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Parent11 della tabella 740_003", Value.ToString))
                End If
            End Set
        End Property

        ''' <summary>
        ''' The suffix 11 name and text columns accept any string, like their suffix 10
        ''' counterparts.
        ''' </summary>
        Public Property Cognome11() As String
            Get
                Return Me.GetFieldString(Me(dt740_003.Cognome11Column), dt740_003.Cognome11Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_003.Cognome11Column), Value, dt740_003.Cognome11Column.ColumnName)
            End Set
        End Property

        Public Property Nome11() As String
            Get
                Return Me.GetFieldString(Me(dt740_003.Nome11Column), dt740_003.Nome11Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_003.Nome11Column), Value, dt740_003.Nome11Column.ColumnName)
            End Set
        End Property

        Public Property Stampa11() As String
            Get
                Return Me.GetFieldString(Me(dt740_003.Stampa11Column), dt740_003.Stampa11Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_003.Stampa11Column), Value, dt740_003.Stampa11Column.ColumnName)
            End Set
        End Property

        Public Property DetrazD11() As Decimal
            Get
                ' As with DetrazD10, the default read passes False, and the overload below lets
                ' the caller choose the flag.
                Return Me.GetFieldDec(Me(dt740_003.DetrazD11Column), dt740_003.DetrazD11Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_003.DetrazD11Column), Value, dt740_003.DetrazD11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DetrazD11(ByVal bolNegative As Boolean) As Decimal
            Get
                ' DetrazD11(False) returns the same as DetrazD11. Only the parameterless form can
                ' be assigned.
                Return Me.GetFieldDec(Me(dt740_003.DetrazD11Column), dt740_003.DetrazD11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property FlagDetr11() As String
            Get
                Return Me.GetFieldString(Me(dt740_003.FlagDetr11Column), dt740_003.FlagDetr11Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_003.FlagDetr11Column), Value, dt740_003.FlagDetr11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DetrazC11 follows the same pattern: the parameterless property is read/write with a
        ''' False default, and a read-only overload takes the flag.
        ''' </summary>
        Public Property DetrazC11() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_003.DetrazC11Column), dt740_003.DetrazC11Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt740_003.DetrazC11Column), Value, dt740_003.DetrazC11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DetrazC11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_003.DetrazC11Column), dt740_003.DetrazC11Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' DatNas11 is stored as a String with no format check, like DatNas10.
        ''' </summary>
        Public Property DatNas11() As String
            Get
                Return Me.GetFieldString(Me(dt740_003.DatNas11Column), dt740_003.DatNas11Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_003.DatNas11Column), Value, dt740_003.DatNas11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumMes11Man and NumMes11 are separate Short columns. Neither setter touches the other.
        ''' </summary>
        Public Property NumMes11Man() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_003.NumMes11ManColumn), dt740_003.NumMes11ManColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_003.NumMes11ManColumn), Value, dt740_003.NumMes11ManColumn.ColumnName)
            End Set
        End Property

        Public Property NumMes11() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_003.NumMes11Column), dt740_003.NumMes11Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_003.NumMes11Column), Value, dt740_003.NumMes11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodFis11 and CodCom11 pass any value straight to SetField, with no validation in this
        ''' class.
        ''' </summary>
        Public Property CodFis11() As String
            Get
                Return Me.GetFieldString(Me(dt740_003.CodFis11Column), dt740_003.CodFis11Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_003.CodFis11Column), Value, dt740_003.CodFis11Column.ColumnName)
            End Set
        End Property

        Public Property CodCom11() As String
            Get
                Return Me.GetFieldString(Me(dt740_003.CodCom11Column), dt740_003.CodCom11Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_003.CodCom11Column), Value, dt740_003.CodCom11Column.ColumnName)
            End Set
        End Property

    End Class

End Class
