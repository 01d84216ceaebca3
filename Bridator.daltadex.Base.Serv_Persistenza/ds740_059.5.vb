' Adds typed accessors to the row class of the ds740_059 data set, one per column of the 740_059
' table. Each accessor fetches its DataColumn from dt740_059, reads the row's cell through the
' indexer and hands it, with the column name, to a base-class helper. Nine Long columns with the
' N5_ prefix each get a read-write property and a read-only overload that takes a Boolean. The N6_
' columns are String properties. Only the N6_Sesso setter filters what it stores, and none of
' these members keeps state outside the row, so they can be called in any order.
Partial Public Class ds740_059
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_059Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Overloads is required because a second property with this name, but with a parameter
        ''' list, follows. This parameterless form is the one used for writing.
        ''' </summary>
        Public Overloads Property N5_UtiCreLim() As Long
            Get
                ' The getter always passes False as the third argument to GetFieldlong, so reading
                ' through this form equals calling the overload below with bolNegative = False.
                Return Me.GetFieldlong(Me(Me.dt740_059.N5_UtiCreLimColumn), Me.dt740_059.N5_UtiCreLimColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField(Of Long) receives the cell's current content, the new value and the
                ' column name, in that order. The same argument order is repeated in every setter
                ' of this class.
                Me.SetField(Of Long)(Me(Me.dt740_059.N5_UtiCreLimColumn), value, Me.dt740_059.N5_UtiCreLimColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that forwards the caller's flag to GetFieldlong unchanged. Having no
        ''' setter, it cannot write, and assignments go through the parameterless property above.
        ''' </summary>
        Public Overloads ReadOnly Property N5_UtiCreLim(ByVal bolNegative As Boolean) As Long
            Get
            ' The only difference from the plain getter is the third argument, which here is the
            ' caller's bolNegative instead of the constant False.
            Return Me.GetFieldlong(Me(Me.dt740_059.N5_UtiCreLimColumn), Me.dt740_059.N5_UtiCreLimColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property N5_EccImp() As Long
            Get
                ' Same read pattern as N5_UtiCreLim. The column name is read from the DataColumn
                ' at run time rather than written as a literal, so it always matches the table
                ' definition.
                Return Me.GetFieldlong(Me(Me.dt740_059.N5_EccImpColumn), Me.dt740_059.N5_EccImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_059.N5_EccImpColumn), value, Me.dt740_059.N5_EccImpColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property N5_EccImp(ByVal bolNegative As Boolean) As Long
            Get
            ' Passing True or False here selects the flag given to GetFieldlong. Whatever that
            ' flag changes lives in the base class and is not decided in this class.
            Return Me.GetFieldlong(Me(Me.dt740_059.N5_EccImpColumn), Me.dt740_059.N5_EccImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property N5_AccVers() As Long
            Get
                ' Every Long getter repeats the same three-argument call and changes only the
                ' column it points to.
                Return Me.GetFieldlong(Me(Me.dt740_059.N5_AccVersColumn), Me.dt740_059.N5_AccVersColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_059.N5_AccVersColumn), value, Me.dt740_059.N5_AccVersColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property N5_AccVers(ByVal bolNegative As Boolean) As Long
            Get
            Return Me.GetFieldlong(Me(Me.dt740_059.N5_AccVersColumn), Me.dt740_059.N5_AccVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' If the type of this column changes, the Long return type, GetFieldlong and SetField(Of
        ''' Long) must all change together, along with the read-only overload.
        ''' </summary>
        Public Overloads Property N5_QuoImp_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_059.N5_QuoImp_IresColumn), Me.dt740_059.N5_QuoImp_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_059.N5_QuoImp_IresColumn), value, Me.dt740_059.N5_QuoImp_IresColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property N5_QuoImp_Ires(ByVal bolNegative As Boolean) As Long
            Get
            ' Mirrors the other flagged overloads: same column, caller's Boolean passed straight
            ' through.
            Return Me.GetFieldlong(Me(Me.dt740_059.N5_QuoImp_IresColumn), Me.dt740_059.N5_QuoImp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property N5_QuoMin() As Long
            Get
                ' Same read path as the neighbouring Long properties. No default or range check is
                ' applied in this class before the helper runs.
                Return Me.GetFieldlong(Me(Me.dt740_059.N5_QuoMinColumn), Me.dt740_059.N5_QuoMinColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_059.N5_QuoMinColumn), value, Me.dt740_059.N5_QuoMinColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property N5_QuoMin(ByVal bolNegative As Boolean) As Long
            Get
            Return Me.GetFieldlong(Me(Me.dt740_059.N5_QuoMinColumn), Me.dt740_059.N5_QuoMinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property N5_QuoMin_Ires() As Long
            Get
                ' Differs from N5_QuoMin only in the column it reaches through dt740_059.
                Return Me.GetFieldlong(Me(Me.dt740_059.N5_QuoMin_IresColumn), Me.dt740_059.N5_QuoMin_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_059.N5_QuoMin_IresColumn), value, Me.dt740_059.N5_QuoMin_IresColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property N5_QuoMin_Ires(ByVal bolNegative As Boolean) As Long
            Get
            Return Me.GetFieldlong(Me(Me.dt740_059.N5_QuoMin_IresColumn), Me.dt740_059.N5_QuoMin_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property N5_DiCuiNoUti() As Long
            Get
                ' The plain getter passes False, like every parameterless N5_ getter.
                Return Me.GetFieldlong(Me(Me.dt740_059.N5_DiCuiNoUtiColumn), Me.dt740_059.N5_DiCuiNoUtiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_059.N5_DiCuiNoUtiColumn), value, Me.dt740_059.N5_DiCuiNoUtiColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property N5_DiCuiNoUti(ByVal bolNegative As Boolean) As Long
            Get
            Return Me.GetFieldlong(Me(Me.dt740_059.N5_DiCuiNoUtiColumn), Me.dt740_059.N5_DiCuiNoUtiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property N5_ACE() As Long
            Get
                ' Same pattern. The column object is looked up on every access rather than cached
                ' in a field of the row.
                Return Me.GetFieldlong(Me(Me.dt740_059.N5_ACEColumn), Me.dt740_059.N5_ACEColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_059.N5_ACEColumn), value, Me.dt740_059.N5_ACEColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property N5_ACE(ByVal bolNegative As Boolean) As Long
            Get
            Return Me.GetFieldlong(Me(Me.dt740_059.N5_ACEColumn), Me.dt740_059.N5_ACEColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last of the Long columns. From here on the properties are Strings and no longer have a
        ''' Boolean overload.
        ''' </summary>
        Public Overloads Property N5_ImpContrEst() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_059.N5_ImpContrEstColumn), Me.dt740_059.N5_ImpContrEstColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dt740_059.N5_ImpContrEstColumn), value, Me.dt740_059.N5_ImpContrEstColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property N5_ImpContrEst(ByVal bolNegative As Boolean) As Long
            Get
            Return Me.GetFieldlong(Me(Me.dt740_059.N5_ImpContrEstColumn), Me.dt740_059.N5_ImpContrEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String columns use GetFieldString, which takes only the cell and the column name. That
        ''' is why none of them has a second, flagged overload.
        ''' </summary>
        Public Property N6_CodAna() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N6_CodAnaColumn), Me.dt740_059.N6_CodAnaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_059.N6_CodAnaColumn), value, Me.dt740_059.N6_CodAnaColumn.ColumnName)
            End Set
        End Property

        Public Property N6_DatVarAna() As String
            Get
                ' The value is stored as a String. Nothing in this getter or setter parses or
                ' checks its format, so what is read back is whatever text was written.
                Return Me.GetFieldString(Me(Me.dt740_059.N6_DatVarAnaColumn), Me.dt740_059.N6_DatVarAnaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_059.N6_DatVarAnaColumn), value, Me.dt740_059.N6_DatVarAnaColumn.ColumnName)
            End Set
        End Property

        Public Property N6_OraVarAna() As String
            Get
                ' Same as N6_DatVarAna: String storage with no format check in these accessors.
                Return Me.GetFieldString(Me(Me.dt740_059.N6_OraVarAnaColumn), Me.dt740_059.N6_OraVarAnaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_059.N6_OraVarAnaColumn), value, Me.dt740_059.N6_OraVarAnaColumn.ColumnName)
            End Set
        End Property

        Public Property N6_DatVarCar() As String
            Get
                ' Reads through the same helper as the other String columns.
                Return Me.GetFieldString(Me(Me.dt740_059.N6_DatVarCarColumn), Me.dt740_059.N6_DatVarCarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_059.N6_DatVarCarColumn), value, Me.dt740_059.N6_DatVarCarColumn.ColumnName)
            End Set
        End Property

        Public Property N6_OraVarCar() As String
            Get
                ' Same as N6_OraVarAna, but it points to its own column.
                Return Me.GetFieldString(Me(Me.dt740_059.N6_OraVarCarColumn), Me.dt740_059.N6_OraVarCarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_059.N6_OraVarCarColumn), value, Me.dt740_059.N6_OraVarCarColumn.ColumnName)
            End Set
        End Property

        Public Property N6_CodFis() As String
            Get
                ' Plain String pass-through. Any length or pattern rule would have to be added to
                ' the setter, as N6_Sesso does.
                Return Me.GetFieldString(Me(Me.dt740_059.N6_CodFisColumn), Me.dt740_059.N6_CodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_059.N6_CodFisColumn), value, Me.dt740_059.N6_CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property N6_Cognome() As String
            Get
                ' Standard String getter. There is no trimming or case change in this class.
                Return Me.GetFieldString(Me(Me.dt740_059.N6_CognomeColumn), Me.dt740_059.N6_CognomeColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_059.N6_CognomeColumn), value, Me.dt740_059.N6_CognomeColumn.ColumnName)
            End Set
        End Property

        Public Property N6_Nome() As String
            Get
                ' Same read path as N6_Cognome.
                Return Me.GetFieldString(Me(Me.dt740_059.N6_NomeColumn), Me.dt740_059.N6_NomeColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_059.N6_NomeColumn), value, Me.dt740_059.N6_NomeColumn.ColumnName)
            End Set
        End Property

        Public Property N6_Telefono() As String
            Get
                ' Stored as a String, so leading zeros or a "+" in the text are kept as given.
                Return Me.GetFieldString(Me(Me.dt740_059.N6_TelefonoColumn), Me.dt740_059.N6_TelefonoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_059.N6_TelefonoColumn), value, Me.dt740_059.N6_TelefonoColumn.ColumnName)
            End Set
        End Property

        Public Property N6_CodComN() As String
            Get
                ' Same pattern as the other String accessors.
                Return Me.GetFieldString(Me(Me.dt740_059.N6_CodComNColumn), Me.dt740_059.N6_CodComNColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_059.N6_CodComNColumn), value, Me.dt740_059.N6_CodComNColumn.ColumnName)
            End Set
        End Property

        Public Property N6_ComNas() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N6_ComNasColumn), Me.dt740_059.N6_ComNasColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_059.N6_ComNasColumn), value, Me.dt740_059.N6_ComNasColumn.ColumnName)
            End Set
        End Property

        Public Property N6_ProNas() As String
            Get
                ' Same String read path as its neighbours.
                Return Me.GetFieldString(Me(Me.dt740_059.N6_ProNasColumn), Me.dt740_059.N6_ProNasColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_059.N6_ProNasColumn), value, Me.dt740_059.N6_ProNasColumn.ColumnName)
            End Set
        End Property

        Public Property N6_DatNas() As String
            Get
                ' Kept as a String like the other N6_ date columns, with no conversion to Date in
                ' this class.
                Return Me.GetFieldString(Me(Me.dt740_059.N6_DatNasColumn), Me.dt740_059.N6_DatNasColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_059.N6_DatNasColumn), value, Me.dt740_059.N6_DatNasColumn.ColumnName)
            End Set
        End Property

        Public Property N6_Sesso() As String
            Get
                ' The getter has no filter. A value outside the allowed list that already sits in
                ' the row, for example one loaded from storage, is still returned as it is.
                Return Me.GetFieldString(Me(Me.dt740_059.N6_SessoColumn), Me.dt740_059.N6_SessoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The test compares value against each entry of the literal " |M|F" split on the
                ' separator, and an empty string also passes and is written. When value is Nothing,
                ' the test is skipped as well and the column is cleared.
                If value <> "" AndAlso Array.IndexOf((" |M|F").Split("|"c), value) < 0 Then
                    ' value cannot be Nothing here because the check above skips Nothing, so
                    ' value.ToString() is only reached with a real string. MsgBox shows a modal
                    ' box and waits until the user closes it.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna N6_Sesso della tabella 740_059", value.ToString()))
                    ' Exit Property skips SetField, so the column keeps its previous content and
                    ' the caller gets no exception and no return flag. Array.IndexOf compares with
                    ' exact equality, so "m" (lowercase) or "F " (with a trailing space) is
                    ' rejected. " " (a single space) is accepted and stored.
                    Exit Property
                End If
                ' Reached for "M", "F", " " or an empty string, and also for Nothing, which skips
                ' the check.
                Me.SetField(Of String)(Me(Me.dt740_059.N6_SessoColumn), value, Me.dt740_059.N6_SessoColumn.ColumnName)
            End Set
        End Property

        Public Property N6_CodComR() As String
            Get
                ' From here to the end, the String columns are back to the plain, unfiltered
                ' pattern.
                Return Me.GetFieldString(Me(Me.dt740_059.N6_CodComRColumn), Me.dt740_059.N6_CodComRColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_059.N6_CodComRColumn), value, Me.dt740_059.N6_CodComRColumn.ColumnName)
            End Set
        End Property

        Public Property N6_ComRes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N6_ComResColumn), Me.dt740_059.N6_ComResColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_059.N6_ComResColumn), value, Me.dt740_059.N6_ComResColumn.ColumnName)
            End Set
        End Property

        Public Property N6_ProRes() As String
            Get
                ' Unlike N6_Sesso, this setter does not check against a list, so any text is
                ' written.
                Return Me.GetFieldString(Me(Me.dt740_059.N6_ProResColumn), Me.dt740_059.N6_ProResColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_059.N6_ProResColumn), value, Me.dt740_059.N6_ProResColumn.ColumnName)
            End Set
        End Property

        Public Property N6_IndRes() As String
            Get
                ' Same getter and setter pattern as the other String columns.
                Return Me.GetFieldString(Me(Me.dt740_059.N6_IndResColumn), Me.dt740_059.N6_IndResColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_059.N6_IndResColumn), value, Me.dt740_059.N6_IndResColumn.ColumnName)
            End Set
        End Property

        Public Property N6_CapRes() As String
            Get
                ' Stored as a String, so leading zeros in the text are kept.
                Return Me.GetFieldString(Me(Me.dt740_059.N6_CapResColumn), Me.dt740_059.N6_CapResColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_059.N6_CapResColumn), value, Me.dt740_059.N6_CapResColumn.ColumnName)
            End Set
        End Property

        Public Property N6_CodComD() As String
            Get
                ' Same String read path as its neighbours.
                Return Me.GetFieldString(Me(Me.dt740_059.N6_CodComDColumn), Me.dt740_059.N6_CodComDColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt740_059.N6_CodComDColumn), value, Me.dt740_059.N6_CodComDColumn.ColumnName)
            End Set
        End Property

        Public Property N6_ComDom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N6_ComDomColumn), Me.dt740_059.N6_ComDomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Like every String setter in this class except N6_Sesso, it writes without any
                ' check before calling SetField.
                Me.SetField(Of String)(Me(Me.dt740_059.N6_ComDomColumn), value, Me.dt740_059.N6_ComDomColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
