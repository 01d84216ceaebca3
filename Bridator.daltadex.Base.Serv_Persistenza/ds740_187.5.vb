' Gives typed access to the cells of a ds740_187 row. Each getter reads the cell through the row's
' default indexer, using a column object taken from dt740_187, and passes that raw value and the
' column's name to a base helper: GetFieldlong, GetFieldString or GetFieldDec. Each setter passes
' the current cell value, the new value and the column name to SetField. Every numeric column also
' has a read-only overload that takes a Boolean and forwards it to the helper, while the plain
' form always passes False. N3_Sesso is the only setter that checks its value before writing. No
' state is kept beyond the row's own cells, so the accessors can be called in any order.
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds740_187
    Inherits DataSetBase

    Partial Public Class _740_187Row
        Inherits DataRowBase

        ''' <summary>
        ''' Read/write Long view of the N2_QuoRit cell. Reading through this parameterless form
        ''' gives the same result as reading N2_QuoRit(False).
        ''' </summary>
        Public Property N2_QuoRit() As Long
            Get
                ' The row's default indexer, keyed by the column object, fetches the raw cell
                ' value, and the column name is passed alongside it, so GetFieldlong receives both
                ' the value and the name of the column it came from.
                Return GetFieldlong(Me(dt740_187.N2_QuoRitColumn), dt740_187.N2_QuoRitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField is handed the cell's current value, not a column reference. If SetField
                ' declares that parameter ByRef, Visual Basic copies the result back into the
                ' row's indexed property after the call, and that is how a call shaped like this
                ' can change the cell.
                SetField(Me(dt740_187.N2_QuoRitColumn), Value, dt740_187.N2_QuoRitColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only overload is chosen when a Boolean is supplied, as in N2_QuoRit(True). It
        ''' has no setter, so every write has to go through the parameterless form above.
        ''' </summary>
        Public ReadOnly Property N2_QuoRit(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is forwarded unchanged, and any effect it has on the returned Long is
                ' decided inside GetFieldlong.
                Return GetFieldlong(Me(dt740_187.N2_QuoRitColumn), dt740_187.N2_QuoRitColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same read/write pattern as N2_QuoRit, bound to N2_QuoCreColumn. The overload below must
        ''' name the same column object, or the two forms would read different cells.
        ''' </summary>
        Public Property N2_QuoCre() As Long
            Get
                Return GetFieldlong(Me(dt740_187.N2_QuoCreColumn), dt740_187.N2_QuoCreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_187.N2_QuoCreColumn), Value, dt740_187.N2_QuoCreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2_QuoCre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_187.N2_QuoCreColumn), dt740_187.N2_QuoCreColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N2_DiCuiNoUti, like every Long property here, holds only whole numbers. N3_Quota is the
        ''' only accessor in this row whose type can carry a fractional part.
        ''' </summary>
        Public Property N2_DiCuiNoUti() As Long
            Get
                Return GetFieldlong(Me(dt740_187.N2_DiCuiNoUtiColumn), dt740_187.N2_DiCuiNoUtiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_187.N2_DiCuiNoUtiColumn), Value, dt740_187.N2_DiCuiNoUtiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2_DiCuiNoUti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_187.N2_DiCuiNoUtiColumn), dt740_187.N2_DiCuiNoUtiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' GetFieldString takes no Boolean flag, so none of the String properties has a second
        ''' overload.
        ''' </summary>
        Public Property N3_CodAna() As String
            Get
                Return GetFieldString(Me(dt740_187.N3_CodAnaColumn), dt740_187.N3_CodAnaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_187.N3_CodAnaColumn), Value, dt740_187.N3_CodAnaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' N3_DatVarAna, N3_OraVarAna, N3_DatVarCar, N3_OraVarCar and N3_DatNas are typed String.
        ''' No format is checked in these setters, so whatever text is given reaches SetField
        ''' unchanged.
        ''' </summary>
        Public Property N3_DatVarAna() As String
            Get
                Return GetFieldString(Me(dt740_187.N3_DatVarAnaColumn), dt740_187.N3_DatVarAnaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_187.N3_DatVarAnaColumn), Value, dt740_187.N3_DatVarAnaColumn.ColumnName)
            End Set
        End Property

        Public Property N3_OraVarAna() As String
            Get
                Return GetFieldString(Me(dt740_187.N3_OraVarAnaColumn), dt740_187.N3_OraVarAnaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_187.N3_OraVarAnaColumn), Value, dt740_187.N3_OraVarAnaColumn.ColumnName)
            End Set
        End Property

        Public Property N3_DatVarCar() As String
            Get
                Return GetFieldString(Me(dt740_187.N3_DatVarCarColumn), dt740_187.N3_DatVarCarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_187.N3_DatVarCarColumn), Value, dt740_187.N3_DatVarCarColumn.ColumnName)
            End Set
        End Property

        Public Property N3_OraVarCar() As String
            Get
                Return GetFieldString(Me(dt740_187.N3_OraVarCarColumn), dt740_187.N3_OraVarCarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_187.N3_OraVarCarColumn), Value, dt740_187.N3_OraVarCarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' N3_CodFis is passed to SetField as given, and this setter makes no length or character
        ''' check.
        ''' </summary>
        Public Property N3_CodFis() As String
            Get
                Return GetFieldString(Me(dt740_187.N3_CodFisColumn), dt740_187.N3_CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_187.N3_CodFisColumn), Value, dt740_187.N3_CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property N3_Cognome() As String
            Get
                Return GetFieldString(Me(dt740_187.N3_CognomeColumn), dt740_187.N3_CognomeColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_187.N3_CognomeColumn), Value, dt740_187.N3_CognomeColumn.ColumnName)
            End Set
        End Property

        Public Property N3_Nome() As String
            Get
                Return GetFieldString(Me(dt740_187.N3_NomeColumn), dt740_187.N3_NomeColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_187.N3_NomeColumn), Value, dt740_187.N3_NomeColumn.ColumnName)
            End Set
        End Property

        Public Property N3_Telefono() As String
            Get
                Return GetFieldString(Me(dt740_187.N3_TelefonoColumn), dt740_187.N3_TelefonoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_187.N3_TelefonoColumn), Value, dt740_187.N3_TelefonoColumn.ColumnName)
            End Set
        End Property

        Public Property N3_CodComN() As String
            Get
                Return GetFieldString(Me(dt740_187.N3_CodComNColumn), dt740_187.N3_CodComNColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_187.N3_CodComNColumn), Value, dt740_187.N3_CodComNColumn.ColumnName)
            End Set
        End Property

        Public Property N3_ComNas() As String
            Get
                Return GetFieldString(Me(dt740_187.N3_ComNasColumn), dt740_187.N3_ComNasColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_187.N3_ComNasColumn), Value, dt740_187.N3_ComNasColumn.ColumnName)
            End Set
        End Property

        Public Property N3_ProNas() As String
            Get
                Return GetFieldString(Me(dt740_187.N3_ProNasColumn), dt740_187.N3_ProNasColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_187.N3_ProNasColumn), Value, dt740_187.N3_ProNasColumn.ColumnName)
            End Set
        End Property

        Public Property N3_DatNas() As String
            Get
                Return GetFieldString(Me(dt740_187.N3_DatNasColumn), dt740_187.N3_DatNasColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_187.N3_DatNasColumn), Value, dt740_187.N3_DatNasColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the only property in the row whose setter inspects the value before writing. Its
        ''' getter reads the cell like any other String column.
        ''' </summary>
        Public Property N3_Sesso() As String
            Get
                Return GetFieldString(Me(dt740_187.N3_SessoColumn), dt740_187.N3_SessoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' tmpValue is a plain copy of Value, with no ToString call, so a null value
                ' passes the check as empty and reaches SetField, which clears the column.
                Dim tmpValue As String = Value
                ' The literal " |M|F" is split on the bars, and the value must be empty or equal one
                ' of the three single codes it lists.
                If tmpValue <> "" AndAlso System.Array.IndexOf(" |M|F".Split("|"c), tmpValue) < 0 Then
                    ' A rejected value is shown in a message box, and the setter returns without
                    ' calling SetField, so the column keeps its previous contents. For example,
                    ' "X" gives an index of -1 and lands here, "M" gives index 1 and is stored,
                    ' and a single space gives index 0 and is stored. Array.IndexOf compares
                    ' strings exactly, so "m" is rejected as well.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna N3_Sesso della tabella 740_187", tmpValue))
                Else
                    ' The original Value is stored here, not tmpValue. For a String the two are
                    ' equal, because tmpValue is a plain copy of Value.
                    SetField(Me(dt740_187.N3_SessoColumn), Value, dt740_187.N3_SessoColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' N3_CodComR, N3_CodComN and N3_CodComD are separate columns. Each setter writes only its
        ''' own column and does not touch N3_ComRes, N3_ComNas or N3_ComDom.
        ''' </summary>
        Public Property N3_CodComR() As String
            Get
                Return GetFieldString(Me(dt740_187.N3_CodComRColumn), dt740_187.N3_CodComRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_187.N3_CodComRColumn), Value, dt740_187.N3_CodComRColumn.ColumnName)
            End Set
        End Property

        Public Property N3_ComRes() As String
            Get
                Return GetFieldString(Me(dt740_187.N3_ComResColumn), dt740_187.N3_ComResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_187.N3_ComResColumn), Value, dt740_187.N3_ComResColumn.ColumnName)
            End Set
        End Property

        Public Property N3_ProRes() As String
            Get
                Return GetFieldString(Me(dt740_187.N3_ProResColumn), dt740_187.N3_ProResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_187.N3_ProResColumn), Value, dt740_187.N3_ProResColumn.ColumnName)
            End Set
        End Property

        Public Property N3_IndRes() As String
            Get
                Return GetFieldString(Me(dt740_187.N3_IndResColumn), dt740_187.N3_IndResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_187.N3_IndResColumn), Value, dt740_187.N3_IndResColumn.ColumnName)
            End Set
        End Property

        Public Property N3_CapRes() As String
            Get
                Return GetFieldString(Me(dt740_187.N3_CapResColumn), dt740_187.N3_CapResColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_187.N3_CapResColumn), Value, dt740_187.N3_CapResColumn.ColumnName)
            End Set
        End Property

        Public Property N3_CodComD() As String
            Get
                Return GetFieldString(Me(dt740_187.N3_CodComDColumn), dt740_187.N3_CodComDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_187.N3_CodComDColumn), Value, dt740_187.N3_CodComDColumn.ColumnName)
            End Set
        End Property

        Public Property N3_ComDom() As String
            Get
                Return GetFieldString(Me(dt740_187.N3_ComDomColumn), dt740_187.N3_ComDomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_187.N3_ComDomColumn), Value, dt740_187.N3_ComDomColumn.ColumnName)
            End Set
        End Property

        Public Property N3_ProDom() As String
            Get
                Return GetFieldString(Me(dt740_187.N3_ProDomColumn), dt740_187.N3_ProDomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_187.N3_ProDomColumn), Value, dt740_187.N3_ProDomColumn.ColumnName)
            End Set
        End Property

        Public Property N3_IndDom() As String
            Get
                Return GetFieldString(Me(dt740_187.N3_IndDomColumn), dt740_187.N3_IndDomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_187.N3_IndDomColumn), Value, dt740_187.N3_IndDomColumn.ColumnName)
            End Set
        End Property

        Public Property N3_CapDom() As String
            Get
                Return GetFieldString(Me(dt740_187.N3_CapDomColumn), dt740_187.N3_CapDomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_187.N3_CapDomColumn), Value, dt740_187.N3_CapDomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' N3_Quota is the only Decimal column in this row and reads through GetFieldDec, so it
        ''' keeps fractional values that the Long properties cannot hold.
        ''' </summary>
        Public Property N3_Quota() As Decimal
            Get
                Return GetFieldDec(Me(dt740_187.N3_QuotaColumn), dt740_187.N3_QuotaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_187.N3_QuotaColumn), Value, dt740_187.N3_QuotaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As with the Long overloads, the flag goes straight to GetFieldDec, while the
        ''' parameterless getter above always passes False.
        ''' </summary>
        Public ReadOnly Property N3_Quota(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_187.N3_QuotaColumn), dt740_187.N3_QuotaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N3_QuoImp, N3_QuoDIT and N3_QuoRit repeat the Long read/write-plus-overload pattern of
        ''' the N2 properties, each bound to its own N3 column.
        ''' </summary>
        Public Property N3_QuoImp() As Long
            Get
                Return GetFieldlong(Me(dt740_187.N3_QuoImpColumn), dt740_187.N3_QuoImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_187.N3_QuoImpColumn), Value, dt740_187.N3_QuoImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N3_QuoImp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_187.N3_QuoImpColumn), dt740_187.N3_QuoImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N3_QuoDIT() As Long
            Get
                Return GetFieldlong(Me(dt740_187.N3_QuoDITColumn), dt740_187.N3_QuoDITColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_187.N3_QuoDITColumn), Value, dt740_187.N3_QuoDITColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N3_QuoDIT(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_187.N3_QuoDITColumn), dt740_187.N3_QuoDITColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N3_QuoRit and N2_QuoRit are distinct properties on distinct columns, so writing one
        ''' leaves the other unchanged.
        ''' </summary>
        Public Property N3_QuoRit() As Long
            Get
                Return GetFieldlong(Me(dt740_187.N3_QuoRitColumn), dt740_187.N3_QuoRitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_187.N3_QuoRitColumn), Value, dt740_187.N3_QuoRitColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like every Boolean overload in this class it has no setter, so an assignment such as
        ''' N3_QuoRit(True) = 5 does not compile.
        ''' </summary>
        Public ReadOnly Property N3_QuoRit(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_187.N3_QuoRitColumn), dt740_187.N3_QuoRitColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
