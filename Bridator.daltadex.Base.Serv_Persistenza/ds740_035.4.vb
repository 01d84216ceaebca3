Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_035
    Inherits DataSetBase

    Partial Public Class _740_035Row
        Inherits DataRowBase

        ''' <summary>
        ''' OraVar, FlagEdit, ChiavePadre, ChiaveCustom and ForzaQuadro are plain string
        ''' pass-throughs. No check runs on write, so any text, including an empty string, is stored
        ''' as given.
        ''' </summary>
        Public Property OraVar() As String
            ' Tipo generato per la colonna
            ' Info colonna dal database
            Get
                ' Leggi il valore della colonna chiamando per nome
                ' Converte il valore in String
                Return GetFieldString(Me(Me.dt740_035.OraVarColumn), Me.dt740_035.OraVarColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                ' Scrive il valore della colonna chiamando per nome
                ' E lo converte come String
                SetField(Me(Me.dt740_035.OraVarColumn), value, Me.dt740_035.OraVarColumn.ColumnName)
            End Set
        End Property


        Public Property FlagEdit() As String
            ' Tipo generato per la colonna
            ' Info colonna dal database
            Get
                ' Leggi il valore della colonna chiamando per nome
                ' Converte il valore in String
                Return GetFieldString(Me(Me.dt740_035.FlagEditColumn), Me.dt740_035.FlagEditColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                ' Scrive il valore della colonna chiamando per nome
                ' E lo converte come String
                SetField(Me(Me.dt740_035.FlagEditColumn), value, Me.dt740_035.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Nothing here checks the format or uniqueness of ChiavePadre or ChiaveCustom. The caller
        ''' has to ensure both before writing.
        ''' </summary>
        Public Property ChiavePadre() As String
            ' Tipo generato per la colonna
            ' Info colonna dal database
            Get
                ' Leggi il valore della colonna chiamando per nome
                ' Converte il valore in String
                Return GetFieldString(Me(Me.dt740_035.ChiavePadreColumn), Me.dt740_035.ChiavePadreColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                ' Scrive il valore della colonna chiamando per nome
                ' E lo converte come String
                SetField(Me(Me.dt740_035.ChiavePadreColumn), value, Me.dt740_035.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            ' Tipo generato per la colonna
            ' Info colonna dal database
            Get
                ' Leggi il valore della colonna chiamando per nome
                ' Converte il valore in String
                Return GetFieldString(Me(Me.dt740_035.ChiaveCustomColumn), Me.dt740_035.ChiaveCustomColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                ' Scrive il valore della colonna chiamando per nome
                ' E lo converte come String
                SetField(Me(Me.dt740_035.ChiaveCustomColumn), value, Me.dt740_035.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Only the setter restricts Calc_S to 0 or 1. The getter returns whatever the column
        ''' holds, so a value stored by another path is not rechecked here.
        ''' </summary>
        Public Property Calc_S() As Int16
            ' Tipo generato per la colonna
            ' Info colonna dal database
            Get
                ' Leggi il valore della colonna chiamando per nome
                ' Converte il valore in Short
                Return GetFieldShort(Me(Me.dt740_035.Calc_SColumn), Me.dt740_035.Calc_SColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' This is a substring search in "0|1", not a split list. It still admits only 0
                ' and 1, because any other Int16 renders as text such as "2", "10" or "-1", and
                ' none of those occurs in "0|1". When extending the string, remember that every
                ' digit inside a new code also passes. For example, "0|1|12" would let 2 through
                ' as well.
                If "0|1".Contains(value.ToString()) = False Then
                    ' A rejected value only raises a modal message box, and the setter waits until
                    ' the user closes it. The column keeps its previous value, and no exception or
                    ' result reaches the caller, so the calling code cannot tell that the write
                    ' was refused.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_S della tabella 740_035", value.ToString))
                Else
                    ' Scrive il valore della colonna chiamando per nome
                    ' E lo converte come Short
                    SetField(Me(Me.dt740_035.Calc_SColumn), value, Me.dt740_035.Calc_SColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property ForzaQuadro() As String
            ' Tipo generato per la colonna
            ' Info colonna dal database
            Get
                ' Leggi il valore della colonna chiamando per nome
                ' Converte il valore in String
                Return GetFieldString(Me(Me.dt740_035.ForzaQuadroColumn), Me.dt740_035.ForzaQuadroColumn.ColumnName)

            End Get
            Set(ByVal value As String)
                ' Scrive il valore della colonna chiamando per nome
                ' E lo converte come String
                SetField(Me(Me.dt740_035.ForzaQuadroColumn), value, Me.dt740_035.ForzaQuadroColumn.ColumnName)
            End Set
        End Property

        Public Property Calc_Perd() As Int16
            ' Tipo generato per la colonna
            ' Info colonna dal database
            Get
                ' Leggi il valore della colonna chiamando per nome
                ' Converte il valore in Short
                Return GetFieldShort(Me(Me.dt740_035.Calc_PerdColumn), Me.dt740_035.Calc_PerdColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' This is the same substring test, now against "0|1|2", so only 0, 1 and 2 are
                ' stored. For example, 12 renders as "12", which does not occur in "0|1|2", so it
                ' is rejected.
                If "0|1|2".Contains(value.ToString()) = False Then
                    ' As with Calc_S, the refused value is not written, and the caller has no
                    ' exception or return value to detect the refusal.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_Perd della tabella 740_035", value.ToString))
                Else
                    ' Scrive il valore della colonna chiamando per nome
                    ' E lo converte come Short
                    SetField(Me(Me.dt740_035.Calc_PerdColumn), value, Me.dt740_035.Calc_PerdColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' The setter has no range check, so any Long, negative or zero, is stored. The
        ''' parameterless getter always passes False to GetFieldlong. Reading with True is possible
        ''' only through the overload that takes bolNegative.
        ''' </summary>
        Public Property S8Ecc1() As Long
            ' Tipo generato per la colonna
            ' Info colonna dal database
            Get
                ' Leggi il valore della colonna chiamando per nome
                ' Converte il valore in Long
                Return GetFieldlong(Me(Me.dt740_035.S8Ecc1Column), Me.dt740_035.S8Ecc1Column.ColumnName, False)

            End Get
            Set(ByVal value As Long)
                ' Scrive il valore della colonna chiamando per nome
                ' E lo converte come Long
                SetField(Me(Me.dt740_035.S8Ecc1Column), value, Me.dt740_035.S8Ecc1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This read-only overload reads the same column as S8Ecc1. VB allows a property to be
        ''' overloaded on its parameters, so S8Ecc1 and S8Ecc1(True) coexist, and writing goes only
        ''' through the parameterless form.
        ''' </summary>
        Public ReadOnly Property S8Ecc1(ByVal bolNegative As Boolean) As Long
            Get
                ' S8Ecc1(False) returns the same value as S8Ecc1.
                Return GetFieldlong(Me(Me.dt740_035.S8Ecc1Column), Me.dt740_035.S8Ecc1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S8Ecc2() As Long
            ' Tipo generato per la colonna
            ' Info colonna dal database
            Get
                ' Leggi il valore della colonna chiamando per nome
                ' Converte il valore in Long
                Return GetFieldlong(Me(Me.dt740_035.S8Ecc2Column), Me.dt740_035.S8Ecc2Column.ColumnName, False)

            End Get
            Set(ByVal value As Long)
                ' Scrive il valore della colonna chiamando per nome
                ' E lo converte come Long
                SetField(Me(Me.dt740_035.S8Ecc2Column), value, Me.dt740_035.S8Ecc2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S8Ecc2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_035.S8Ecc2Column), Me.dt740_035.S8Ecc2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S8Ecc3() As Long
            ' Tipo generato per la colonna
            ' Info colonna dal database
            Get
                ' Leggi il valore della colonna chiamando per nome
                ' Converte il valore in Long
                Return GetFieldlong(Me(Me.dt740_035.S8Ecc3Column), Me.dt740_035.S8Ecc3Column.ColumnName, False)

            End Get
            Set(ByVal value As Long)
                ' Scrive il valore della colonna chiamando per nome
                ' E lo converte come Long
                SetField(Me(Me.dt740_035.S8Ecc3Column), value, Me.dt740_035.S8Ecc3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S8Ecc3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_035.S8Ecc3Column), Me.dt740_035.S8Ecc3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S8Ecc4() As Long
            ' Tipo generato per la colonna
            ' Info colonna dal database
            Get
                ' Leggi il valore della colonna chiamando per nome
                ' Converte il valore in Long
                Return GetFieldlong(Me(Me.dt740_035.S8Ecc4Column), Me.dt740_035.S8Ecc4Column.ColumnName, False)

            End Get
            Set(ByVal value As Long)
                ' Scrive il valore della colonna chiamando per nome
                ' E lo converte come Long
                SetField(Me(Me.dt740_035.S8Ecc4Column), value, Me.dt740_035.S8Ecc4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S8Ecc4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_035.S8Ecc4Column), Me.dt740_035.S8Ecc4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S8Ecc5() As Long
            ' Tipo generato per la colonna
            ' Info colonna dal database
            Get
                ' Leggi il valore della colonna chiamando per nome
                ' Converte il valore in Long
                Return GetFieldlong(Me(Me.dt740_035.S8Ecc5Column), Me.dt740_035.S8Ecc5Column.ColumnName, False)

            End Get
            Set(ByVal value As Long)
                ' Scrive il valore della colonna chiamando per nome
                ' E lo converte come Long
                SetField(Me(Me.dt740_035.S8Ecc5Column), value, Me.dt740_035.S8Ecc5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S8Ecc5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_035.S8Ecc5Column), Me.dt740_035.S8Ecc5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S8NoLimit follows the same pattern as the S8Ecc amounts. The getter passes False, the
        ''' setter stores any Long unchecked, and the overload below is the only way to read it with
        ''' True.
        ''' </summary>
        Public Property S8NoLimit() As Long
            ' Tipo generato per la colonna
            ' Info colonna dal database
            Get
                ' Leggi il valore della colonna chiamando per nome
                ' Converte il valore in Long
                Return GetFieldlong(Me(Me.dt740_035.S8NoLimitColumn), Me.dt740_035.S8NoLimitColumn.ColumnName, False)

            End Get
            Set(ByVal value As Long)
                ' Scrive il valore della colonna chiamando per nome
                ' E lo converte come Long
                SetField(Me(Me.dt740_035.S8NoLimitColumn), value, Me.dt740_035.S8NoLimitColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' If this column is renamed on the table, it must be renamed here in both getters. Each
        ''' getter reads the column object and its ColumnName separately.
        ''' </summary>
        Public ReadOnly Property S8NoLimit(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_035.S8NoLimitColumn), Me.dt740_035.S8NoLimitColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The S9 amounts repeat the S8 pattern column for column. A change to how one group is
        ''' read or written has to be repeated in the other group to keep them consistent.
        ''' </summary>
        Public Property S9Ecc1() As Long
            ' Tipo generato per la colonna
            ' Info colonna dal database
            Get
                ' Leggi il valore della colonna chiamando per nome
                ' Converte il valore in Long
                Return GetFieldlong(Me(Me.dt740_035.S9Ecc1Column), Me.dt740_035.S9Ecc1Column.ColumnName, False)

            End Get
            Set(ByVal value As Long)
                ' Scrive il valore della colonna chiamando per nome
                ' E lo converte come Long
                SetField(Me(Me.dt740_035.S9Ecc1Column), value, Me.dt740_035.S9Ecc1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S9Ecc1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_035.S9Ecc1Column), Me.dt740_035.S9Ecc1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S9Ecc2() As Long
            ' Tipo generato per la colonna
            ' Info colonna dal database
            Get
                ' Leggi il valore della colonna chiamando per nome
                ' Converte il valore in Long
                Return GetFieldlong(Me(Me.dt740_035.S9Ecc2Column), Me.dt740_035.S9Ecc2Column.ColumnName, False)

            End Get
            Set(ByVal value As Long)
                ' Scrive il valore della colonna chiamando per nome
                ' E lo converte come Long
                SetField(Me(Me.dt740_035.S9Ecc2Column), value, Me.dt740_035.S9Ecc2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S9Ecc2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_035.S9Ecc2Column), Me.dt740_035.S9Ecc2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S9Ecc3() As Long
            ' Tipo generato per la colonna
            ' Info colonna dal database
            Get
                ' Leggi il valore della colonna chiamando per nome
                ' Converte il valore in Long
                Return GetFieldlong(Me(Me.dt740_035.S9Ecc3Column), Me.dt740_035.S9Ecc3Column.ColumnName, False)

            End Get
            Set(ByVal value As Long)
                ' Scrive il valore della colonna chiamando per nome
                ' E lo converte come Long
                SetField(Me(Me.dt740_035.S9Ecc3Column), value, Me.dt740_035.S9Ecc3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S9Ecc3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_035.S9Ecc3Column), Me.dt740_035.S9Ecc3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S9Ecc4() As Long
            ' Tipo generato per la colonna
            ' Info colonna dal database
            Get
                ' Leggi il valore della colonna chiamando per nome
                ' Converte il valore in Long
                Return GetFieldlong(Me(Me.dt740_035.S9Ecc4Column), Me.dt740_035.S9Ecc4Column.ColumnName, False)

            End Get
            Set(ByVal value As Long)
                ' Scrive il valore della colonna chiamando per nome
                ' E lo converte come Long
                SetField(Me(Me.dt740_035.S9Ecc4Column), value, Me.dt740_035.S9Ecc4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S9Ecc4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_035.S9Ecc4Column), Me.dt740_035.S9Ecc4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S9Ecc5() As Long
            ' Tipo generato per la colonna
            ' Info colonna dal database
            Get
                ' Leggi il valore della colonna chiamando per nome
                ' Converte il valore in Long
                Return GetFieldlong(Me(Me.dt740_035.S9Ecc5Column), Me.dt740_035.S9Ecc5Column.ColumnName, False)

            End Get
            Set(ByVal value As Long)
                ' Scrive il valore della colonna chiamando per nome
                ' E lo converte come Long
                SetField(Me(Me.dt740_035.S9Ecc5Column), value, Me.dt740_035.S9Ecc5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S9Ecc5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_035.S9Ecc5Column), Me.dt740_035.S9Ecc5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like S8NoLimit, S9NoLimit has both a read/write form and a read-only overload taking
        ''' bolNegative.
        ''' </summary>
        Public Property S9NoLimit() As Long
            ' Tipo generato per la colonna
            ' Info colonna dal database
            Get
                ' Leggi il valore della colonna chiamando per nome
                ' Converte il valore in Long
                Return GetFieldlong(Me(Me.dt740_035.S9NoLimitColumn), Me.dt740_035.S9NoLimitColumn.ColumnName, False)

            End Get
            Set(ByVal value As Long)
                ' Scrive il valore della colonna chiamando per nome
                ' E lo converte come Long
                SetField(Me(Me.dt740_035.S9NoLimitColumn), value, Me.dt740_035.S9NoLimitColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S9NoLimit(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_035.S9NoLimitColumn), Me.dt740_035.S9NoLimitColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The LM50_Ecc columns use the same read/write pattern as the S8 and S9 amounts, without
        ''' the step comments. The parameterless getter passes False, and the setter stores any Long
        ''' unchecked.
        ''' </summary>
        Public Property LM50_Ecc1() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_035.LM50_Ecc1Column), Me.dt740_035.LM50_Ecc1Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt740_035.LM50_Ecc1Column), value, Me.dt740_035.LM50_Ecc1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' LM50_Ecc1(False) and LM50_Ecc1 return the same value. Only this overload can pass True.
        ''' </summary>
        Public ReadOnly Property LM50_Ecc1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_035.LM50_Ecc1Column), Me.dt740_035.LM50_Ecc1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LM50_Ecc2() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_035.LM50_Ecc2Column), Me.dt740_035.LM50_Ecc2Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt740_035.LM50_Ecc2Column), value, Me.dt740_035.LM50_Ecc2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LM50_Ecc2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_035.LM50_Ecc2Column), Me.dt740_035.LM50_Ecc2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LM50_Ecc3() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_035.LM50_Ecc3Column), Me.dt740_035.LM50_Ecc3Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt740_035.LM50_Ecc3Column), value, Me.dt740_035.LM50_Ecc3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LM50_Ecc3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_035.LM50_Ecc3Column), Me.dt740_035.LM50_Ecc3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LM50_Ecc4() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_035.LM50_Ecc4Column), Me.dt740_035.LM50_Ecc4Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt740_035.LM50_Ecc4Column), value, Me.dt740_035.LM50_Ecc4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LM50_Ecc4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_035.LM50_Ecc4Column), Me.dt740_035.LM50_Ecc4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LM50_Ecc5() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_035.LM50_Ecc5Column), Me.dt740_035.LM50_Ecc5Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(Me.dt740_035.LM50_Ecc5Column), value, Me.dt740_035.LM50_Ecc5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LM50_Ecc5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_035.LM50_Ecc5Column), Me.dt740_035.LM50_Ecc5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' LM50_Ecc6 has no bolNegative overload, unlike LM50_Ecc1 to LM50_Ecc5. It can only be
        ''' read with False, and a call such as LM50_Ecc6(True) does not compile.
        ''' </summary>
        Public Overloads Property LM50_Ecc6() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_035.LM50_Ecc6Column), Me.dt740_035.LM50_Ecc6Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' This stores the value as given, with no range check, in the same way as the
                ' other amount setters.
                SetField(Me(Me.dt740_035.LM50_Ecc6Column), value, Me.dt740_035.LM50_Ecc6Column.ColumnName)
            End Set
        End Property
    End Class
End Class
