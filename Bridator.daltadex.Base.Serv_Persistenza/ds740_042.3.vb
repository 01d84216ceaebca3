' Adds typed accessors to the row class of the ds740_042 data set, each reading or writing one
' column reached through the row's dt740_042 member. Every getter passes the column's current cell
' value and its ColumnName to a read helper inherited from DataRowBase (GetFieldString,
' GetFieldShort or GetFieldlong), and every setter passes the old cell value, the new value and
' the name to SetField. The combo-backed Short columns first test the new value against a
' pipe-separated list of allowed codes; a value not in the list shows a message box and leaves the
' field unchanged. Each Long column also has a read-only overload taking a flag that is forwarded
' to GetFieldlong, while the parameterless getter passes False.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_042
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _740_042Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' String column with no allowed-value check: whatever string the caller supplies, empty
        ''' included, goes straight to SetField.
        ''' </summary>
        Public Property DatVar() As String
            Get
                ' The raw cell object is handed over unconverted, so how a null or DBNull cell
                ' becomes a String is decided by GetFieldString, not here.
                Return GetFieldString(Me(Me.dt740_042.DatVarColumn), _
                    Me.dt740_042.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The first argument is the cell's value as it stands before the write, passed to
                ' SetField alongside the new value and the column name.
                Me.SetField(Me(Me.dt740_042.DatVarColumn), Value, _
                    Me.dt740_042.DatVarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same unchecked String pattern as DatVar, bound to OraVarColumn.
        ''' </summary>
        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(Me.dt740_042.OraVarColumn), _
                    Me.dt740_042.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_042.OraVarColumn), Value, _
                    Me.dt740_042.OraVarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Unchecked String accessor; no restriction on its content is applied at this level.
        ''' </summary>
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(Me.dt740_042.FlagEditColumn), _
                    Me.dt740_042.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_042.FlagEditColumn), Value, _
                    Me.dt740_042.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Unchecked String accessor over ChiavePadreColumn; reading and writing follow the DatVar
        ''' pattern.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(Me.dt740_042.ChiavePadreColumn), _
                    Me.dt740_042.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_042.ChiavePadreColumn), Value, _
                    Me.dt740_042.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Unchecked String accessor over ChiaveCustomColumn.
        ''' </summary>
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(Me.dt740_042.ChiaveCustomColumn), _
                    Me.dt740_042.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_042.ChiaveCustomColumn), Value, _
                    Me.dt740_042.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Short column written without an allowed-value check, unlike DatiModCU and the Tipo
        ''' columns, so any Short from -32768 to 32767 reaches SetField.
        ''' </summary>
        Public Property Provenienza() As Short
            Get
                ' GetFieldShort receives the raw cell and decides how an empty cell maps to a
                ' Short.
                Return GetFieldShort(Me(Me.dt740_042.ProvenienzaColumn), _
                    Me.dt740_042.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt740_042.ProvenienzaColumn), Value, _
                    Me.dt740_042.ProvenienzaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Unchecked String accessor over ForzaQuadroColumn.
        ''' </summary>
        Public Property ForzaQuadro() As String
            Get
                Return GetFieldString(Me(Me.dt740_042.ForzaQuadroColumn), _
                    Me.dt740_042.ForzaQuadroColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_042.ForzaQuadroColumn), Value, _
                    Me.dt740_042.ForzaQuadroColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Combo-backed Short column whose setter accepts only the codes 0 and 1; the getter
        ''' applies no check and returns whatever the cell holds.
        ''' </summary>
        Public Property DatiModCU() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_042.DatiModCUColumn), _
                    Me.dt740_042.DatiModCUColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The test is a substring search of the value's text in the list. Short.ToString
                ' yields only digits and an optional minus sign, so for "0|1" exactly 0 and 1
                ' match: 1 gives "1", which is found; 10 gives "10", which is not; -1 gives "-1",
                ' which is not.
                If "0|1".Contains(Value.ToString) = False Then
                    ' On a rejected value the setter only shows a modal message and returns: no
                    ' exception is raised, the cell keeps its previous value, and a caller can
                    ' notice the rejection only by reading the property back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna DatiModCU della tabella 740_042", Value.ToString))
                Else
                    ' Only reached for an allowed code, so the stored value of this column always
                    ' passed the check when written through this property.
                    Me.SetField(Me(Me.dt740_042.DatiModCUColumn), Value, _
                           Me.dt740_042.DatiModCUColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Combo-backed Short limited to 0 and 1 by the same substring test as DatiModCU.
        ''' </summary>
        Public Property Calc_L() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_042.Calc_LColumn), _
                    Me.dt740_042.Calc_LColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Example: Value 0 gives "0", found at the start of "0|1", so the write proceeds;
                ' Value 2 gives "2", not found, so the message is shown and nothing is stored.
                If "0|1".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_L della tabella 740_042", Value.ToString))
                Else
                    Me.SetField(Me(Me.dt740_042.Calc_LColumn), Value, _
                           Me.dt740_042.Calc_LColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Combo-backed Short accepting the codes 0 through 11; the B, C, D and E Tipo properties
        ''' use the identical list.
        ''' </summary>
        Public Property L1Tipo() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_042.L1TipoColumn), _
                    Me.dt740_042.L1TipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Among the adjacent digit pairs in this list, only "10" and "11" exist, so the
                ' substring test accepts exactly 0 to 11: 11 is found at the end, 12 is not found
                ' anywhere, and a negative value fails on its minus sign.
                If "0|1|2|3|4|5|6|7|8|9|10|11".Contains(Value.ToString) = False Then
                    ' Rejection leaves the old code in place without raising an exception; the
                    ' message names the column so the user can tell which combo received the bad
                    ' value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L1Tipo della tabella 740_042", Value.ToString))
                Else
                    Me.SetField(Me(Me.dt740_042.L1TipoColumn), Value, _
                           Me.dt740_042.L1TipoColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Long amount column; the parameterless getter fixes the GetFieldlong flag to False,
        ''' matching the overload called with False.
        ''' </summary>
        Public Property L1Uti() As Long
            Get
                ' The third argument is the same flag the read-only overload exposes; here it is
                ' always False.
                Return GetFieldlong(Me(Me.dt740_042.L1UtiColumn), _
                    Me.dt740_042.L1UtiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' No range or sign check is applied on write; any Long goes to SetField.
                Me.SetField(Me(Me.dt740_042.L1UtiColumn), Value, _
                    Me.dt740_042.L1UtiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload of L1Uti distinguished by its Boolean parameter. It reads the same
        ''' column, forwards bolNegative unchanged to GetFieldlong, and has no setter, so writes
        ''' always go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property L1Uti(ByVal bolNegative As Boolean) As Long
            Get
                ' Identical to the parameterless getter except for the forwarded flag, so
                ' L1Uti(False) and L1Uti return the same result.
                Return GetFieldlong(Me(Me.dt740_042.L1UtiColumn), _
                    Me.dt740_042.L1UtiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long column following the L1Uti pattern: the getter passes False, and the overload below
        ''' lets the caller choose the flag.
        ''' </summary>
        Public Property L1Red() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L1RedColumn), _
                    Me.dt740_042.L1RedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_042.L1RedColumn), Value, _
                    Me.dt740_042.L1RedColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag overload for L1Red; bolNegative goes unchanged to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property L1Red(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L1RedColumn), _
                    Me.dt740_042.L1RedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Third Long column of the L1 group, with the same getter/setter/overload layout as L1Uti.
        ''' </summary>
        Public Property L1Rit() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L1RitColumn), _
                    Me.dt740_042.L1RitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_042.L1RitColumn), Value, _
                    Me.dt740_042.L1RitColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag overload for L1Rit; reads only, never writes.
        ''' </summary>
        Public ReadOnly Property L1Rit(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L1RitColumn), _
                    Me.dt740_042.L1RitColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Start of the L1B group, repeating the L1 layout of a Tipo code followed by Uti, Red and
        ''' Rit amounts over its own columns; the allowed codes are again 0 to 11.
        ''' </summary>
        Public Property L1BTipo() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_042.L1BTipoColumn), _
                    Me.dt740_042.L1BTipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Same substring rule as L1Tipo: 5 is accepted, 12 is rejected with a message and
                ' not stored.
                If "0|1|2|3|4|5|6|7|8|9|10|11".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L1BTipo della tabella 740_042", Value.ToString))
                Else
                    Me.SetField(Me(Me.dt740_042.L1BTipoColumn), Value, _
                           Me.dt740_042.L1BTipoColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Long amount of the L1B group; getter flag fixed to False.
        ''' </summary>
        Public Property L1BUti() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L1BUtiColumn), _
                    Me.dt740_042.L1BUtiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_042.L1BUtiColumn), Value, _
                    Me.dt740_042.L1BUtiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag overload for L1BUti, forwarding bolNegative to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property L1BUti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L1BUtiColumn), _
                    Me.dt740_042.L1BUtiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long amount of the L1B group with no write-side check.
        ''' </summary>
        Public Property L1BRed() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L1BRedColumn), _
                    Me.dt740_042.L1BRedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_042.L1BRedColumn), Value, _
                    Me.dt740_042.L1BRedColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag overload for L1BRed.
        ''' </summary>
        Public ReadOnly Property L1BRed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L1BRedColumn), _
                    Me.dt740_042.L1BRedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last amount of the L1B group, same pattern as L1Rit.
        ''' </summary>
        Public Property L1BRit() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L1BRitColumn), _
                    Me.dt740_042.L1BRitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_042.L1BRitColumn), Value, _
                    Me.dt740_042.L1BRitColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag overload for L1BRit.
        ''' </summary>
        Public ReadOnly Property L1BRit(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L1BRitColumn), _
                    Me.dt740_042.L1BRitColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Start of the L1C group: Tipo code limited to 0 to 11, then three Long amounts.
        ''' </summary>
        Public Property L1CTipo() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_042.L1CTipoColumn), _
                    Me.dt740_042.L1CTipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Rejects exactly the values outside 0 to 11, by the same reasoning as L1Tipo.
                If "0|1|2|3|4|5|6|7|8|9|10|11".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L1CTipo della tabella 740_042", Value.ToString))
                Else
                    Me.SetField(Me(Me.dt740_042.L1CTipoColumn), Value, _
                           Me.dt740_042.L1CTipoColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Long amount of the L1C group; parameterless getter passes False.
        ''' </summary>
        Public Property L1CUti() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L1CUtiColumn), _
                    Me.dt740_042.L1CUtiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_042.L1CUtiColumn), Value, _
                    Me.dt740_042.L1CUtiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag overload for L1CUti.
        ''' </summary>
        Public ReadOnly Property L1CUti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L1CUtiColumn), _
                    Me.dt740_042.L1CUtiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long amount of the L1C group, written unchecked through SetField.
        ''' </summary>
        Public Property L1CRed() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L1CRedColumn), _
                    Me.dt740_042.L1CRedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_042.L1CRedColumn), Value, _
                    Me.dt740_042.L1CRedColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag overload for L1CRed.
        ''' </summary>
        Public ReadOnly Property L1CRed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L1CRedColumn), _
                    Me.dt740_042.L1CRedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last amount of the L1C group.
        ''' </summary>
        Public Property L1CRit() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L1CRitColumn), _
                    Me.dt740_042.L1CRitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_042.L1CRitColumn), Value, _
                    Me.dt740_042.L1CRitColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag overload for L1CRit; no setter, writes use the parameterless property.
        ''' </summary>
        Public ReadOnly Property L1CRit(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L1CRitColumn), _
                    Me.dt740_042.L1CRitColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Start of the L1D group, same code list and same layout as L1.
        ''' </summary>
        Public Property L1DTipo() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_042.L1DTipoColumn), _
                    Me.dt740_042.L1DTipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Same 0-to-11 substring test; a rejected code leaves the previous value
                ' untouched.
                If "0|1|2|3|4|5|6|7|8|9|10|11".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L1DTipo della tabella 740_042", Value.ToString))
                Else
                    Me.SetField(Me(Me.dt740_042.L1DTipoColumn), Value, _
                           Me.dt740_042.L1DTipoColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Long amount of the L1D group; getter flag fixed to False.
        ''' </summary>
        Public Property L1DUti() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L1DUtiColumn), _
                    Me.dt740_042.L1DUtiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_042.L1DUtiColumn), Value, _
                    Me.dt740_042.L1DUtiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag overload for L1DUti.
        ''' </summary>
        Public ReadOnly Property L1DUti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L1DUtiColumn), _
                    Me.dt740_042.L1DUtiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long amount of the L1D group with no range check on write.
        ''' </summary>
        Public Property L1DRed() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L1DRedColumn), _
                    Me.dt740_042.L1DRedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_042.L1DRedColumn), Value, _
                    Me.dt740_042.L1DRedColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag overload for L1DRed.
        ''' </summary>
        Public ReadOnly Property L1DRed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L1DRedColumn), _
                    Me.dt740_042.L1DRedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last amount of the L1D group.
        ''' </summary>
        Public Property L1DRit() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L1DRitColumn), _
                    Me.dt740_042.L1DRitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt740_042.L1DRitColumn), Value, _
                    Me.dt740_042.L1DRitColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag overload for L1DRit, forwarding bolNegative unchanged.
        ''' </summary>
        Public ReadOnly Property L1DRit(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_042.L1DRitColumn), _
                    Me.dt740_042.L1DRitColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Tipo code of the L1E group, checked against the same 0-to-11 list as the other groups.
        ''' </summary>
        Public Property L1ETipo() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_042.L1ETipoColumn), _
                    Me.dt740_042.L1ETipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Accepts exactly 0 to 11; any other Short shows the message and is not stored.
                If "0|1|2|3|4|5|6|7|8|9|10|11".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L1ETipo della tabella 740_042", Value.ToString))
                Else
                    Me.SetField(Me(Me.dt740_042.L1ETipoColumn), Value, _
                           Me.dt740_042.L1ETipoColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Long amount of the L1E group, with the same False flag in the getter as the other Uti
        ''' columns.
        ''' </summary>
        Public Property L1EUti() As Long
            Get
                ' Like every parameterless Long getter here, it passes False, so reads through
                ' this form never use the alternate flag behaviour of GetFieldlong.
                Return GetFieldlong(Me(Me.dt740_042.L1EUtiColumn), _
                    Me.dt740_042.L1EUtiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes any Long unchecked; the old cell value is passed to SetField with the new
                ' one, as in every other setter.
                Me.SetField(Me(Me.dt740_042.L1EUtiColumn), Value, _
                    Me.dt740_042.L1EUtiColumn.ColumnName)
            End Set
        End Property

    End Class


End Class
