' Typed row access for the 740_187 table, nested in a dataset class built on the framework's
' DataSetBase. Each property reaches its column through the column objects exposed by dt740_187.
' Reads pass the current cell value and the column name to a base-class helper chosen by type:
' GetFieldlong for Int64, GetFieldDec for Decimal and GetFieldString for String. Writes hand the
' current cell value, the new value and the column name to SetField. Numeric columns also get a
' read-only overload that passes a caller-supplied bolNegative flag instead of the fixed False.
' Only the N1_Sesso setter checks its input before storing.
Partial Public Class ds740_187
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _740_187Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region " Metodi di accesso "
        ''' <summary>
        ''' Int64 read/write pair for TotQuoImpColumn. The parameterless getter is the same as
        ''' calling TotQuoImp(False), because False is hard-wired as the third argument to
        ''' GetFieldlong. Assignments always go through this member, since the flagged overload is
        ''' read-only.
        ''' </summary>
        Public Property TotQuoImp() As Int64
            Get
                ' Me.Item(column) fetches the raw cell content, and GetFieldlong turns it into the
                ' Int64 result. The column name travels with it as a separate argument, so
                ' renaming the column in the table changes the name that reaches the helper.
                Return Me.GetFieldlong(Me.Item(Me.dt740_187.TotQuoImpColumn), Me.dt740_187.TotQuoImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' SetField gets the cell's current content first and the new value second. The
                ' column name comes last, matching the argument order of the getters.
                Me.SetField(Me.Item(Me.dt740_187.TotQuoImpColumn), value, Me.dt740_187.TotQuoImpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB lets a property be overloaded by parameter, so row.TotQuoImp(True) and row.TotQuoImp
        ''' read the same cell. They differ only in the flag handed to GetFieldlong, and what the
        ''' flag changes is up to the base helper.
        ''' </summary>
        Public ReadOnly Property TotQuoImp(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_187.TotQuoImpColumn), Me.dt740_187.TotQuoImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as TotQuoImp, bound to TotQuoDITColumn. A new Int64 column added here
        ''' should copy both the read/write member and the flagged read-only overload, so callers
        ''' that pass the flag keep compiling.
        ''' </summary>
        Public Property TotQuoDIT() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_187.TotQuoDITColumn), Me.dt740_187.TotQuoDITColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me.Item(Me.dt740_187.TotQuoDITColumn), value, Me.dt740_187.TotQuoDITColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flagged read of TotQuoDIT, forwarding bolNegative unchanged to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property TotQuoDIT(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_187.TotQuoDITColumn), Me.dt740_187.TotQuoDITColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read/write pair for TotQuoRitColumn. Its getter is equivalent to TotQuoRit(False).
        ''' </summary>
        Public Property TotQuoRit() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_187.TotQuoRitColumn), Me.dt740_187.TotQuoRitColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me.Item(Me.dt740_187.TotQuoRitColumn), value, Me.dt740_187.TotQuoRitColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotQuoRit(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_187.TotQuoRitColumn), Me.dt740_187.TotQuoRitColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read/write pair for TotQuoCreColumn. Setting it does not touch any other total column;
        ''' no member in this class derives one total from another.
        ''' </summary>
        Public Property TotQuoCre() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_187.TotQuoCreColumn), Me.dt740_187.TotQuoCreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me.Item(Me.dt740_187.TotQuoCreColumn), value, Me.dt740_187.TotQuoCreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotQuoCre(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_187.TotQuoCreColumn), Me.dt740_187.TotQuoCreColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read/write pair for TotDiCuiNoUtiColumn. It is the last of the five Int64 totals that
        ''' each carry a flag overload.
        ''' </summary>
        Public Property TotDiCuiNoUti() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_187.TotDiCuiNoUtiColumn), Me.dt740_187.TotDiCuiNoUtiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me.Item(Me.dt740_187.TotDiCuiNoUtiColumn), value, Me.dt740_187.TotDiCuiNoUtiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotDiCuiNoUti(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_187.TotDiCuiNoUtiColumn), Me.dt740_187.TotDiCuiNoUtiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String columns use GetFieldString, which takes no flag, so they have no overloaded read.
        ''' Their setters pass the assigned text straight to SetField with no check, so any string,
        ''' including Nothing, reaches the base class.
        ''' </summary>
        Public Property N1_CodAna() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_187.N1_CodAnaColumn), Me.dt740_187.N1_CodAnaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_187.N1_CodAnaColumn), value, Me.dt740_187.N1_CodAnaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Although the name suggests a date, this column is typed String here. No parsing or
        ''' format check happens on set, so the text is kept exactly as assigned.
        ''' </summary>
        Public Property N1_DatVarAna() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_187.N1_DatVarAnaColumn), Me.dt740_187.N1_DatVarAnaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_187.N1_DatVarAnaColumn), value, Me.dt740_187.N1_DatVarAnaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Also a String with no format check. Pairing this value with N1_DatVarAna is left to
        ''' whoever assigns both, because neither setter reads the other.
        ''' </summary>
        Public Property N1_OraVarAna() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_187.N1_OraVarAnaColumn), Me.dt740_187.N1_OraVarAnaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_187.N1_OraVarAnaColumn), value, Me.dt740_187.N1_OraVarAnaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same String-only handling as N1_DatVarAna, on its own column.
        ''' </summary>
        Public Property N1_DatVarCar() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_187.N1_DatVarCarColumn), Me.dt740_187.N1_DatVarCarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_187.N1_DatVarCarColumn), value, Me.dt740_187.N1_DatVarCarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same String-only handling as N1_OraVarAna. No member here keeps the two date/time pairs
        ''' in step.
        ''' </summary>
        Public Property N1_OraVarCar() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_187.N1_OraVarCarColumn), Me.dt740_187.N1_OraVarCarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_187.N1_OraVarCarColumn), value, Me.dt740_187.N1_OraVarCarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Stored as free text. This setter checks neither length nor content, unlike N1_Sesso.
        ''' </summary>
        Public Property N1_CodFis() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_187.N1_CodFisColumn), Me.dt740_187.N1_CodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_187.N1_CodFisColumn), value, Me.dt740_187.N1_CodFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read/write over N1_CognomeColumn. No trimming or case change is applied in this class.
        ''' </summary>
        Public Property N1_Cognome() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_187.N1_CognomeColumn), Me.dt740_187.N1_CognomeColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_187.N1_CognomeColumn), value, Me.dt740_187.N1_CognomeColumn.ColumnName)
            End Set
        End Property

        Public Property N1_Nome() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_187.N1_NomeColumn), Me.dt740_187.N1_NomeColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_187.N1_NomeColumn), value, Me.dt740_187.N1_NomeColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Plain String pass-through, like the other unchecked text columns.
        ''' </summary>
        Public Property N1_Telefono() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_187.N1_TelefonoColumn), Me.dt740_187.N1_TelefonoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_187.N1_TelefonoColumn), value, Me.dt740_187.N1_TelefonoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' First of a code/name/province trio. Nothing here checks that N1_CodComN, N1_ComNas and
        ''' N1_ProNas agree with one another.
        ''' </summary>
        Public Property N1_CodComN() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_187.N1_CodComNColumn), Me.dt740_187.N1_CodComNColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_187.N1_CodComNColumn), value, Me.dt740_187.N1_CodComNColumn.ColumnName)
            End Set
        End Property

        Public Property N1_ComNas() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_187.N1_ComNasColumn), Me.dt740_187.N1_ComNasColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_187.N1_ComNasColumn), value, Me.dt740_187.N1_ComNasColumn.ColumnName)
            End Set
        End Property

        Public Property N1_ProNas() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_187.N1_ProNasColumn), Me.dt740_187.N1_ProNasColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_187.N1_ProNasColumn), value, Me.dt740_187.N1_ProNasColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Held as text rather than a date type, so callers must format and parse it themselves.
        ''' </summary>
        Public Property N1_DatNas() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_187.N1_DatNasColumn), Me.dt740_187.N1_DatNasColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_187.N1_DatNasColumn), value, Me.dt740_187.N1_DatNasColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The getter reads without any check. Validation exists only in the setter below, so a
        ''' value put into the cell by other means is returned as it stands.
        ''' </summary>
        Public Property N1_Sesso() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_187.N1_SessoColumn), Me.dt740_187.N1_SessoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Acceptance is a case-sensitive whole-entry match on " |M|F". "M", "F" and a single
                ' space pass, while "m", "X" or "M|F" are rejected. An empty or Nothing value skips
                ' the test and is stored, so Nothing clears the column.
                If value <> "" AndAlso Array.IndexOf(" |M|F".Split("|"c), value) < 0 Then
                    ' On rejection the user sees a modal message box, and the setter returns
                    ' without calling SetField. The previous cell value stays, and no exception is
                    ' raised, so code that assigns this property cannot tell from the assignment
                    ' that the value was refused.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna N1_Sesso della tabella 740_187", value.ToString))
                Else
                    ' Accepted values, including Nothing and the empty string, go through the same
                    ' SetField call as every other column.
                    Me.SetField(Me.Item(Me.dt740_187.N1_SessoColumn), value, Me.dt740_187.N1_SessoColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Residence trio (code, municipality, province) mirroring the birth-place trio. Like it,
        ''' the three setters are independent.
        ''' </summary>
        Public Property N1_CodComR() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_187.N1_CodComRColumn), Me.dt740_187.N1_CodComRColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_187.N1_CodComRColumn), value, Me.dt740_187.N1_CodComRColumn.ColumnName)
            End Set
        End Property

        Public Property N1_ComRes() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_187.N1_ComResColumn), Me.dt740_187.N1_ComResColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_187.N1_ComResColumn), value, Me.dt740_187.N1_ComResColumn.ColumnName)
            End Set
        End Property

        Public Property N1_ProRes() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_187.N1_ProResColumn), Me.dt740_187.N1_ProResColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_187.N1_ProResColumn), value, Me.dt740_187.N1_ProResColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Address text with no validation. It pairs with N1_CapRes only by naming.
        ''' </summary>
        Public Property N1_IndRes() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_187.N1_IndResColumn), Me.dt740_187.N1_IndResColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_187.N1_IndResColumn), value, Me.dt740_187.N1_IndResColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Kept as String, so the assigned text is passed on unchanged and no numeric conversion is
        ''' applied here.
        ''' </summary>
        Public Property N1_CapRes() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_187.N1_CapResColumn), Me.dt740_187.N1_CapResColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_187.N1_CapResColumn), value, Me.dt740_187.N1_CapResColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Start of the domicile group, which repeats the residence group field for field (code,
        ''' municipality, province, address, postal code). A change to one group's handling has to
        ''' be repeated on the other by hand.
        ''' </summary>
        Public Property N1_CodComD() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_187.N1_CodComDColumn), Me.dt740_187.N1_CodComDColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_187.N1_CodComDColumn), value, Me.dt740_187.N1_CodComDColumn.ColumnName)
            End Set
        End Property

        Public Property N1_ComDom() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_187.N1_ComDomColumn), Me.dt740_187.N1_ComDomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_187.N1_ComDomColumn), value, Me.dt740_187.N1_ComDomColumn.ColumnName)
            End Set
        End Property

        Public Property N1_ProDom() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_187.N1_ProDomColumn), Me.dt740_187.N1_ProDomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_187.N1_ProDomColumn), value, Me.dt740_187.N1_ProDomColumn.ColumnName)
            End Set
        End Property

        Public Property N1_IndDom() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_187.N1_IndDomColumn), Me.dt740_187.N1_IndDomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_187.N1_IndDomColumn), value, Me.dt740_187.N1_IndDomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Last of the domicile fields. Like N1_CapRes it is plain text with no check.
        ''' </summary>
        Public Property N1_CapDom() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_187.N1_CapDomColumn), Me.dt740_187.N1_CapDomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt740_187.N1_CapDomColumn), value, Me.dt740_187.N1_CapDomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The only Decimal column in the row, read through GetFieldDec. The parameterless getter
        ''' passes False as the flag, exactly as the Int64 getters do.
        ''' </summary>
        Public Property N1_Quota() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_187.N1_QuotaColumn), Me.dt740_187.N1_QuotaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt740_187.N1_QuotaColumn), value, Me.dt740_187.N1_QuotaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of N1_Quota, forwarding bolNegative to GetFieldDec. It is read-only, so
        ''' writes use the parameterless member.
        ''' </summary>
        Public ReadOnly Property N1_Quota(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_187.N1_QuotaColumn), Me.dt740_187.N1_QuotaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int64 read/write pair for N1_QuoImpColumn. Nothing in this class links it to N1_Quota or
        ''' to TotQuoImp, so setting one leaves the others as they were.
        ''' </summary>
        Public Property N1_QuoImp() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_187.N1_QuoImpColumn), Me.dt740_187.N1_QuoImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Me.Item(Me.dt740_187.N1_QuoImpColumn), value, Me.dt740_187.N1_QuoImpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of N1_QuoImp, the last overload in the row. It follows the same
        ''' False-by-default split as the totals above.
        ''' </summary>
        Public ReadOnly Property N1_QuoImp(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_187.N1_QuoImpColumn), Me.dt740_187.N1_QuoImpColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region
    End Class


End Class
