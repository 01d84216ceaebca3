' Typed accessors for one row of the 740_015 table, built on the generic field helpers of
' DataRowBase. Every accessor reads or writes a single column of dt740_015. It always passes both
' the row's current cell, taken through the row indexer, and that column's name, so the base
' helpers get the raw value together with its label. Numeric columns come in pairs: a read-write
' Long property whose getter passes False as the last argument of GetFieldlong, and a read-only
' overload that takes bolNegative and forwards the caller's flag instead. String and Short columns
' use GetFieldString and GetFieldShort and have no such overload. E_Tipologia is the one setter
' that filters its input before writing, rejecting anything outside 0 to 4 with a message box.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.ComponentModel

Partial Public Class ds740_015
    Inherits DataSetBase
    Partial Public Class _740_015Row
        Inherits DataRowBase

        ''' <summary>
        ''' Flag-taking read of the RipE23 column. This class declares no setter and no
        ''' parameterless form for it, so it offers no way to write this column. The caller's
        ''' bolNegative goes to GetFieldlong unchanged.
        ''' </summary>
        Public ReadOnly Property RipE23(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_015.RipE23Column), dt740_015.RipE23Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Pattern repeated for every Long column below. The getter always passes False as the
        ''' third argument of GetFieldlong. The setter hands SetField the current cell, the new
        ''' value and the column name, in that order. Adding or changing a column means swapping its
        ''' Column reference in all three places of both the getter and the setter. The cell and the
        ''' name are passed separately, and nothing here checks that they belong to the same column.
        ''' </summary>
        Public Property MaggDedNuoAss_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_015.MaggDedNuoAss_IresColumn), dt740_015.MaggDedNuoAss_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_015.MaggDedNuoAss_IresColumn), Value, dt740_015.MaggDedNuoAss_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload of the property above, told apart by its parameter list. It uses the same
        ''' column and the same helper, but the caller chooses the last argument of GetFieldlong. So
        ''' MaggDedNuoAss_Ires(False) makes exactly the same call as the parameterless
        ''' MaggDedNuoAss_Ires. Being ReadOnly it cannot be assigned, so writes go through the
        ''' parameterless form.
        ''' </summary>
        Public ReadOnly Property MaggDedNuoAss_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_015.MaggDedNuoAss_IresColumn), dt740_015.MaggDedNuoAss_IresColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property RedditRideterm_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_015.RedditRideterm_IresColumn), dt740_015.RedditRideterm_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_015.RedditRideterm_IresColumn), Value, dt740_015.RedditRideterm_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedditRideterm_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_015.RedditRideterm_IresColumn), dt740_015.RedditRideterm_IresColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property E24_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_015.E24_IresColumn), dt740_015.E24_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_015.E24_IresColumn), Value, dt740_015.E24_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E24_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_015.E24_IresColumn), dt740_015.E24_IresColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property E25_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_015.E25_IresColumn), dt740_015.E25_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_015.E25_IresColumn), Value, dt740_015.E25_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E25_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_015.E25_IresColumn), dt740_015.E25_IresColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' E7Magg and E7Magg_29 map to two distinct columns, E7MaggColumn and E7Magg_29Column, so
        ''' reading or writing one never touches the other. The same holds for E8Magg and E8Magg_29
        ''' below.
        ''' </summary>
        Public Property E7Magg() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_015.E7MaggColumn), dt740_015.E7MaggColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_015.E7MaggColumn), Value, dt740_015.E7MaggColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E7Magg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_015.E7MaggColumn), dt740_015.E7MaggColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property E7Magg_29() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_015.E7Magg_29Column), dt740_015.E7Magg_29Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_015.E7Magg_29Column), Value, dt740_015.E7Magg_29Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E7Magg_29(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_015.E7Magg_29Column), dt740_015.E7Magg_29Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property E8Magg() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_015.E8MaggColumn), dt740_015.E8MaggColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_015.E8MaggColumn), Value, dt740_015.E8MaggColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E8Magg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_015.E8MaggColumn), dt740_015.E8MaggColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property E8Magg_29() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_015.E8Magg_29Column), dt740_015.E8Magg_29Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_015.E8Magg_29Column), Value, dt740_015.E8Magg_29Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E8Magg_29(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_015.E8Magg_29Column), dt740_015.E8Magg_29Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property H_ValBeniStr() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_015.H_ValBeniStrColumn), dt740_015.H_ValBeniStrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_015.H_ValBeniStrColumn), Value, dt740_015.H_ValBeniStrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H_ValBeniStr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_015.H_ValBeniStrColumn), dt740_015.H_ValBeniStrColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' String column. GetFieldString takes only the cell and the name, with no sign flag. The
        ''' setter passes the text to SetField without any check, so whatever is assigned, Nothing
        ''' included, reaches SetField as is.
        ''' </summary>
        Public Property EsenteIva() As String
            Get
                Return Me.GetFieldString(Me(dt740_015.EsenteIvaColumn), dt740_015.EsenteIvaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_015.EsenteIvaColumn), Value, dt740_015.EsenteIvaColumn.ColumnName)
            End Set
        End Property


        Public Property VolAff() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_015.VolAffColumn), dt740_015.VolAffColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_015.VolAffColumn), Value, dt740_015.VolAffColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VolAff(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_015.VolAffColumn), dt740_015.VolAffColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property AltreOp() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_015.AltreOpColumn), dt740_015.AltreOpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_015.AltreOpColumn), Value, dt740_015.AltreOpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltreOp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_015.AltreOpColumn), dt740_015.AltreOpColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property G17_StudiB() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_015.G17_StudiBColumn), dt740_015.G17_StudiBColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_015.G17_StudiBColumn), Value, dt740_015.G17_StudiBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G17_StudiB(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_015.G17_StudiBColumn), dt740_015.G17_StudiBColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Iva and the related columns below (SplitPayment, IvaDiCuiAnniPrec, IvaDiCuiAnnoCorr,
        ''' AltraIva) are each stored separately. No accessor in this class sums them or checks one
        ''' against another, so any consistency between these amounts is left to the callers.
        ''' </summary>
        Public Property Iva() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_015.IvaColumn), dt740_015.IvaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_015.IvaColumn), Value, dt740_015.IvaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Iva(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_015.IvaColumn), dt740_015.IvaColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property SplitPayment() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_015.SplitPaymentColumn), dt740_015.SplitPaymentColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_015.SplitPaymentColumn), Value, dt740_015.SplitPaymentColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SplitPayment(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_015.SplitPaymentColumn), dt740_015.SplitPaymentColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property IvaDiCuiAnniPrec() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_015.IvaDiCuiAnniPrecColumn), dt740_015.IvaDiCuiAnniPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_015.IvaDiCuiAnniPrecColumn), Value, dt740_015.IvaDiCuiAnniPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IvaDiCuiAnniPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_015.IvaDiCuiAnniPrecColumn), dt740_015.IvaDiCuiAnniPrecColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property IvaDiCuiAnnoCorr() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_015.IvaDiCuiAnnoCorrColumn), dt740_015.IvaDiCuiAnnoCorrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_015.IvaDiCuiAnnoCorrColumn), Value, dt740_015.IvaDiCuiAnnoCorrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IvaDiCuiAnnoCorr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_015.IvaDiCuiAnnoCorrColumn), dt740_015.IvaDiCuiAnnoCorrColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property G19_StudiC() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_015.G19_StudiCColumn), dt740_015.G19_StudiCColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_015.G19_StudiCColumn), Value, dt740_015.G19_StudiCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G19_StudiC(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_015.G19_StudiCColumn), dt740_015.G19_StudiCColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property AltraIva() As Long
            Get
                Return Me.GetFieldlong(Me(dt740_015.AltraIvaColumn), dt740_015.AltraIvaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt740_015.AltraIvaColumn), Value, dt740_015.AltraIvaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltraIva(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt740_015.AltraIvaColumn), dt740_015.AltraIvaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short columns use GetFieldShort, which, like GetFieldString, receives no flag argument.
        ''' This setter accepts any Short value, unlike the one of E_Tipologia below.
        ''' </summary>
        Public Property E2CUCausaleFlag() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_015.E2CUCausaleFlagColumn), dt740_015.E2CUCausaleFlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_015.E2CUCausaleFlagColumn), Value, dt740_015.E2CUCausaleFlagColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The getter does no range check, so a value already in the cell is returned whatever it
        ''' is. Only assignments through this property are filtered.
        ''' </summary>
        Public Property E_Tipologia() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_015.E_TipologiaColumn), dt740_015.E_TipologiaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' This is a substring test on the text "0|1|2|3|4", not a list lookup, yet it
                ' still admits only 0 to 4. For example, Value 3 gives "3", which is found. Value
                ' 12 gives "12", which is not found because no two digits are adjacent in the
                ' text. Value -1 gives "-1", which is not found either. Allowing a multi-digit
                ' code would need the test reshaped, since its digits alone already match.
                If Not "0|1|2|3|4".Contains(Value.ToString) Then
                    ' MsgBox blocks until the user dismisses it. The caller gets no exception or
                    ' return value telling it the assignment was refused. The Italian text says
                    ' the value is not allowed in the combo bound to column E_Tipologia of table
                    ' 740_015.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna E_Tipologia della tabella 740_015", Value.ToString))
                    ' Exit Property skips SetField, so the cell keeps its previous value. For
                    ' example, assigning 7 after 2 leaves 2 stored, and a read-back returns 2.
                    Exit Property
                End If
                ' Reached only for values 0 to 4, which are written through the same SetField call
                ' as the other columns.
                Me.SetField(Me(dt740_015.E_TipologiaColumn), Value, dt740_015.E_TipologiaColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' String column with no validation, handled like EsenteIva: the text goes straight to
        ''' SetField.
        ''' </summary>
        Public Property RedditoCPB_25() As String
            Get
                Return Me.GetFieldString(Me(dt740_015.RedditoCPB_25Column), dt740_015.RedditoCPB_25Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_015.RedditoCPB_25Column), Value, dt740_015.RedditoCPB_25Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Short column with no range check, unlike E_Tipologia. Any Short, negative values
        ''' included, is passed to SetField.
        ''' </summary>
        Public Property FlagE21() As Short
            Get
                Return Me.GetFieldShort(Me(dt740_015.FlagE21Column), dt740_015.FlagE21Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt740_015.FlagE21Column), Value, dt740_015.FlagE21Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String column, plain pass-through in both directions. It follows the same cell-then-name
        ''' argument order as every other accessor of the row.
        ''' </summary>
        Public Property AccettProposta() As String
            Get
                Return Me.GetFieldString(Me(dt740_015.AccettPropostaColumn), dt740_015.AccettPropostaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_015.AccettPropostaColumn), Value, dt740_015.AccettPropostaColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
