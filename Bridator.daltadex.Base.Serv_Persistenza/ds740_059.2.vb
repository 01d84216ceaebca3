' Exposes the columns of one row of the 740_059 table as typed properties, each reading through
' GetFieldlong or GetFieldString and writing through SetField of the DataRowBase base class. Every
' access looks the column up on the row's dt740_059 table, takes the row's current value with the
' default indexer Me(column), and passes it on with the column's name. Numeric columns come as
' Int64 pairs: a read-write property that always passes False as the last argument of
' GetFieldlong, and a read-only overload that forwards the caller's bolNegative flag instead. Text
' columns are read and written as String, and only N1_Sesso checks a value before storing it.
Imports System

Partial Public Class ds740_059
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_059Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Read-write Int64 accessor. The getter's fixed False makes it issue the same GetFieldlong
        ''' call as TotQuoCre(False), so both forms return the same value for the same row state.
        ''' </summary>
        Public Property TotQuoCre() As Int64
            Get
                ' Me(column) supplies the stored value and ColumnName the label. The column object
                ' is fetched from dt740_059 on every call, so the row keeps no copy of its own.
                Return Me.GetFieldlong(Me(Me.dt740_059.TotQuoCreColumn), Me.dt740_059.TotQuoCreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' SetField receives the row's current value first, then the new value, then the
                ' column name. No range or sign check is made here, so any Int64 is passed on.
                Me.SetField(Me(Me.dt740_059.TotQuoCreColumn), value, Me.dt740_059.TotQuoCreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB chooses this overload when an argument is given, as in row.TotQuoCre(True). It has no
        ''' setter, so writes must go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property TotQuoCre(ByVal bolNegative As Boolean) As Int64
            Get
                ' bolNegative is handed to GetFieldlong unchanged. Its effect on the result is
                ' decided there, not in this class.
                Return Me.GetFieldlong(Me(Me.dt740_059.TotQuoCreColumn), Me.dt740_059.TotQuoCreColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each Int64 pair from here down repeats the TotQuoCre pattern on its own column. When a
        ''' column is renamed or retyped, edit the read-write property and its bolNegative overload
        ''' together, or the two forms will read different columns.
        ''' </summary>
        Public Property UtiCreLim() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_059.UtiCreLimColumn), Me.dt740_059.UtiCreLimColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_059.UtiCreLimColumn), value, Me.dt740_059.UtiCreLimColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only companion of UtiCreLim. It reads UtiCreLimColumn exactly like the property
        ''' above, except that it forwards the caller's flag.
        ''' </summary>
        Public ReadOnly Property UtiCreLim(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_059.UtiCreLimColumn), Me.dt740_059.UtiCreLimColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to TotEccImpColumn in all three places: getter, setter and overload. A pasted
        ''' accessor that keeps one old column reference would silently read or write the wrong
        ''' field.
        ''' </summary>
        Public Property TotEccImp() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_059.TotEccImpColumn), Me.dt740_059.TotEccImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_059.TotEccImpColumn), value, Me.dt740_059.TotEccImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotEccImp(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_059.TotEccImpColumn), Me.dt740_059.TotEccImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pair structure on TotAccVersColumn. Only the column reference differs from the
        ''' accessors above.
        ''' </summary>
        Public Property TotAccVers() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_059.TotAccVersColumn), Me.dt740_059.TotAccVersColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_059.TotAccVersColumn), value, Me.dt740_059.TotAccVersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotAccVers(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_059.TotAccVersColumn), Me.dt740_059.TotAccVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The _Ires suffix is part of the column name. TotQuoImp_Ires and TotQuoMin_Ires map to
        ''' their own columns, separate from TotQuoMin, and are set independently.
        ''' </summary>
        Public Property TotQuoImp_Ires() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_059.TotQuoImp_IresColumn), Me.dt740_059.TotQuoImp_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_059.TotQuoImp_IresColumn), value, Me.dt740_059.TotQuoImp_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotQuoImp_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_059.TotQuoImp_IresColumn), Me.dt740_059.TotQuoImp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotQuoMin and TotQuoMin_Ires are independent columns. Writing one never changes the
        ''' other, since each setter targets only its own column.
        ''' </summary>
        Public Property TotQuoMin() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_059.TotQuoMinColumn), Me.dt740_059.TotQuoMinColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_059.TotQuoMinColumn), value, Me.dt740_059.TotQuoMinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotQuoMin(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_059.TotQuoMinColumn), Me.dt740_059.TotQuoMinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotQuoMin_Ires() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_059.TotQuoMin_IresColumn), Me.dt740_059.TotQuoMin_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_059.TotQuoMin_IresColumn), value, Me.dt740_059.TotQuoMin_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotQuoMin_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_059.TotQuoMin_IresColumn), Me.dt740_059.TotQuoMin_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Plain Int64 pair on TotDiCuiNoUtiColumn. No relation to any other total is enforced when
        ''' it is set.
        ''' </summary>
        Public Property TotDiCuiNoUti() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_059.TotDiCuiNoUtiColumn), Me.dt740_059.TotDiCuiNoUtiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_059.TotDiCuiNoUtiColumn), value, Me.dt740_059.TotDiCuiNoUtiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotDiCuiNoUti(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_059.TotDiCuiNoUtiColumn), Me.dt740_059.TotDiCuiNoUtiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotACE follows the same read-write plus read-only flag pattern as the other totals.
        ''' </summary>
        Public Property TotACE() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_059.TotACEColumn), Me.dt740_059.TotACEColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_059.TotACEColumn), value, Me.dt740_059.TotACEColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotACE(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_059.TotACEColumn), Me.dt740_059.TotACEColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last Int64 pair in the row. The string accessors that follow have no bolNegative
        ''' overload.
        ''' </summary>
        Public Property TotImpContrEst() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_059.TotImpContrEstColumn), Me.dt740_059.TotImpContrEstColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt740_059.TotImpContrEstColumn), value, Me.dt740_059.TotImpContrEstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotImpContrEst(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt740_059.TotImpContrEstColumn), Me.dt740_059.TotImpContrEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Text accessors go through GetFieldString, which takes only the value and the column
        ''' name, with no flag argument.
        ''' </summary>
        Public Property N1_CodAna() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N1_CodAnaColumn), Me.dt740_059.N1_CodAnaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Text setters store whatever string they are given. There is no length, format or
                ' allowed-value check, unlike N1_Sesso.
                Me.SetField(Me(Me.dt740_059.N1_CodAnaColumn), value, Me.dt740_059.N1_CodAnaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' N1_DatVarAna and N1_OraVarAna are typed String, so the row keeps the text as given. Any
        ''' conversion to a date or time is left to the caller.
        ''' </summary>
        Public Property N1_DatVarAna() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N1_DatVarAnaColumn), Me.dt740_059.N1_DatVarAnaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_059.N1_DatVarAnaColumn), value, Me.dt740_059.N1_DatVarAnaColumn.ColumnName)
            End Set
        End Property

        Public Property N1_OraVarAna() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N1_OraVarAnaColumn), Me.dt740_059.N1_OraVarAnaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_059.N1_OraVarAnaColumn), value, Me.dt740_059.N1_OraVarAnaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' N1_DatVarCar and N1_OraVarCar use the same String pattern as the Ana pair above. They
        ''' are separate columns and are written independently.
        ''' </summary>
        Public Property N1_DatVarCar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N1_DatVarCarColumn), Me.dt740_059.N1_DatVarCarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_059.N1_DatVarCarColumn), value, Me.dt740_059.N1_DatVarCarColumn.ColumnName)
            End Set
        End Property

        Public Property N1_OraVarCar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N1_OraVarCarColumn), Me.dt740_059.N1_OraVarCarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_059.N1_OraVarCarColumn), value, Me.dt740_059.N1_OraVarCarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' N1_CodFis is stored as plain text. The row applies no format rule to it.
        ''' </summary>
        Public Property N1_CodFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N1_CodFisColumn), Me.dt740_059.N1_CodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_059.N1_CodFisColumn), value, Me.dt740_059.N1_CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property N1_Cognome() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N1_CognomeColumn), Me.dt740_059.N1_CognomeColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_059.N1_CognomeColumn), value, Me.dt740_059.N1_CognomeColumn.ColumnName)
            End Set
        End Property

        Public Property N1_Nome() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N1_NomeColumn), Me.dt740_059.N1_NomeColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_059.N1_NomeColumn), value, Me.dt740_059.N1_NomeColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' N1_Telefono is a String column, so leading zeros or separators are kept exactly as
        ''' assigned.
        ''' </summary>
        Public Property N1_Telefono() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N1_TelefonoColumn), Me.dt740_059.N1_TelefonoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_059.N1_TelefonoColumn), value, Me.dt740_059.N1_TelefonoColumn.ColumnName)
            End Set
        End Property

        Public Property N1_CodComN() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N1_CodComNColumn), Me.dt740_059.N1_CodComNColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_059.N1_CodComNColumn), value, Me.dt740_059.N1_CodComNColumn.ColumnName)
            End Set
        End Property

        Public Property N1_ComNas() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N1_ComNasColumn), Me.dt740_059.N1_ComNasColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_059.N1_ComNasColumn), value, Me.dt740_059.N1_ComNasColumn.ColumnName)
            End Set
        End Property

        Public Property N1_ProNas() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N1_ProNasColumn), Me.dt740_059.N1_ProNasColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_059.N1_ProNasColumn), value, Me.dt740_059.N1_ProNasColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' N1_DatNas is a String like the other date columns. No date parsing happens on the way in
        ''' or out.
        ''' </summary>
        Public Property N1_DatNas() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N1_DatNasColumn), Me.dt740_059.N1_DatNasColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_059.N1_DatNasColumn), value, Me.dt740_059.N1_DatNasColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Only the setter validates. The getter returns whatever the column currently holds.
        ''' </summary>
        Public Property N1_Sesso() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N1_SessoColumn), Me.dt740_059.N1_SessoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The check accepts an empty string and the exact codes " ", "M" and "F" of
                ' " |M|F". Nothing counts as an empty string here, so
                ' assigning Nothing is stored as an empty value and clears the column.
                If value = "" OrElse Array.IndexOf(" |M|F".Split("|"c), value) >= 0 Then
                    ' This branch runs for "", Nothing, " ", "M" or "F". For "M", the split array
                    ' is {" ", "M", "F"}, IndexOf returns 1, and the value is stored.
                    Me.SetField(Me(Me.dt740_059.N1_SessoColumn), value, Me.dt740_059.N1_SessoColumn.ColumnName)
                Else
                    ' Any other value, such as lowercase "m" (IndexOf compares exactly and returns
                    ' -1) or "X", only raises a modal OK dialog naming the value. No exception is
                    ' thrown and the column keeps its previous content, so callers cannot detect
                    ' the rejection in code. value.ToString is reached only with a non-empty
                    ' value, because Nothing took the first branch.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna N1_Sesso della tabella 740_059", value.ToString), MsgBoxStyle.OkOnly, Nothing)
                End If
            End Set
        End Property

        ''' <summary>
        ''' The remaining N1_ text columns return to the plain pass-through accessor, with no
        ''' allowed-value list.
        ''' </summary>
        Public Property N1_CodComR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N1_CodComRColumn), Me.dt740_059.N1_CodComRColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_059.N1_CodComRColumn), value, Me.dt740_059.N1_CodComRColumn.ColumnName)
            End Set
        End Property

        Public Property N1_ComRes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N1_ComResColumn), Me.dt740_059.N1_ComResColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_059.N1_ComResColumn), value, Me.dt740_059.N1_ComResColumn.ColumnName)
            End Set
        End Property

        Public Property N1_ProRes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N1_ProResColumn), Me.dt740_059.N1_ProResColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_059.N1_ProResColumn), value, Me.dt740_059.N1_ProResColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' N1_IndRes and N1_CapRes are written verbatim. N1_CapRes is a String, so a code such as
        ''' 00100 keeps its leading zeros.
        ''' </summary>
        Public Property N1_IndRes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N1_IndResColumn), Me.dt740_059.N1_IndResColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_059.N1_IndResColumn), value, Me.dt740_059.N1_IndResColumn.ColumnName)
            End Set
        End Property

        Public Property N1_CapRes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N1_CapResColumn), Me.dt740_059.N1_CapResColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_059.N1_CapResColumn), value, Me.dt740_059.N1_CapResColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Last accessor of the row class. A new column needs its own property written the same
        ''' way, using its dt740_059 column in both getter and setter.
        ''' </summary>
        Public Property N1_CodComD() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_059.N1_CodComDColumn), Me.dt740_059.N1_CodComDColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt740_059.N1_CodComDColumn), value, Me.dt740_059.N1_CodComDColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
