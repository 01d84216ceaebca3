' Adds typed accessors to the row class of the ds740_045 data set, where each property reads or
' writes one column of the row through the column objects exposed by dt740_045. Getters go through
' the base helpers GetFieldString, GetFieldDec, GetFieldShort or GetFieldlong, chosen by the
' property's type, and every setter goes through SetField, each call passing the column's name
' alongside the cell. Decimal columns, and every Long column except N5_UtiCreLim, also have a
' read-only overload that forwards a caller-chosen Boolean to the helper, while the plain getter
' passes False. N5_Sesso has the only setter that checks its input, and it refuses values outside
' a fixed literal before writing.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_045
    Inherits DataSetBase

    Partial Public Class _740_045Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each String property in this class follows this shape: the getter fetches the cell
        ''' through the row's default indexer with the column object from dt740_045, then hands both
        ''' the cell and the column's name to a helper. How an empty or missing cell becomes a
        ''' String is decided by GetFieldString, not here.
        ''' </summary>
        Public Property N5_CodAna() As [String]

            Get
                Return GetFieldString(Me(dt740_045.N5_CodAnaColumn), dt740_045.N5_CodAnaColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                ' The setter does no checking of its own: whatever the caller passes, Nothing
                ' included, goes straight to SetField together with the column name.
                SetField(Me(dt740_045.N5_CodAnaColumn), value, dt740_045.N5_CodAnaColumn.ColumnName)
            End Set


        End Property
        ''' <summary>
        ''' N5_DatVarAna and N5_OraVarAna are held as plain strings, and nothing here parses or
        ''' validates them, so the text stored is exactly what callers write.
        ''' </summary>
        Public Property N5_DatVarAna() As [String]

            Get
                Return GetFieldString(Me(dt740_045.N5_DatVarAnaColumn), dt740_045.N5_DatVarAnaColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt740_045.N5_DatVarAnaColumn), value, dt740_045.N5_DatVarAnaColumn.ColumnName)
            End Set


        End Property
        Public Property N5_OraVarAna() As [String]

            Get
                Return GetFieldString(Me(dt740_045.N5_OraVarAnaColumn), dt740_045.N5_OraVarAnaColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt740_045.N5_OraVarAnaColumn), value, dt740_045.N5_OraVarAnaColumn.ColumnName)
            End Set


        End Property
        ''' <summary>
        ''' N5_DatVarCar and N5_OraVarCar are separate columns from the pair above, and writing one
        ''' pair leaves the other unchanged.
        ''' </summary>
        Public Property N5_DatVarCar() As [String]

            Get
                Return GetFieldString(Me(dt740_045.N5_DatVarCarColumn), dt740_045.N5_DatVarCarColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt740_045.N5_DatVarCarColumn), value, dt740_045.N5_DatVarCarColumn.ColumnName)
            End Set


        End Property
        Public Property N5_OraVarCar() As [String]

            Get
                Return GetFieldString(Me(dt740_045.N5_OraVarCarColumn), dt740_045.N5_OraVarCarColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt740_045.N5_OraVarCarColumn), value, dt740_045.N5_OraVarCarColumn.ColumnName)
            End Set


        End Property
        ''' <summary>
        ''' Stored as given: no length or character test is applied before SetField.
        ''' </summary>
        Public Property N5_CodFis() As [String]

            Get
                Return GetFieldString(Me(dt740_045.N5_CodFisColumn), dt740_045.N5_CodFisColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt740_045.N5_CodFisColumn), value, dt740_045.N5_CodFisColumn.ColumnName)
            End Set


        End Property
        Public Property N5_Cognome() As [String]

            Get
                Return GetFieldString(Me(dt740_045.N5_CognomeColumn), dt740_045.N5_CognomeColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt740_045.N5_CognomeColumn), value, dt740_045.N5_CognomeColumn.ColumnName)
            End Set


        End Property
        Public Property N5_Nome() As [String]

            Get
                Return GetFieldString(Me(dt740_045.N5_NomeColumn), dt740_045.N5_NomeColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt740_045.N5_NomeColumn), value, dt740_045.N5_NomeColumn.ColumnName)
            End Set


        End Property
        Public Property N5_Telefono() As [String]

            Get
                Return GetFieldString(Me(dt740_045.N5_TelefonoColumn), dt740_045.N5_TelefonoColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt740_045.N5_TelefonoColumn), value, dt740_045.N5_TelefonoColumn.ColumnName)
            End Set


        End Property
        ''' <summary>
        ''' N5_CodComN, N5_ComNas, N5_ProNas and N5_DatNas are four independent string columns that
        ''' the code does not keep consistent with one another, so changing one leaves the others as
        ''' they were.
        ''' </summary>
        Public Property N5_CodComN() As [String]

            Get
                Return GetFieldString(Me(dt740_045.N5_CodComNColumn), dt740_045.N5_CodComNColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt740_045.N5_CodComNColumn), value, dt740_045.N5_CodComNColumn.ColumnName)
            End Set


        End Property
        Public Property N5_ComNas() As [String]

            Get
                Return GetFieldString(Me(dt740_045.N5_ComNasColumn), dt740_045.N5_ComNasColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt740_045.N5_ComNasColumn), value, dt740_045.N5_ComNasColumn.ColumnName)
            End Set


        End Property
        Public Property N5_ProNas() As [String]

            Get
                Return GetFieldString(Me(dt740_045.N5_ProNasColumn), dt740_045.N5_ProNasColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt740_045.N5_ProNasColumn), value, dt740_045.N5_ProNasColumn.ColumnName)
            End Set


        End Property
        ''' <summary>
        ''' Like the other String columns, N5_DatNas is not converted to a date, so ordering or
        ''' comparing rows by this property compares text.
        ''' </summary>
        Public Property N5_DatNas() As [String]

            Get
                Return GetFieldString(Me(dt740_045.N5_DatNasColumn), dt740_045.N5_DatNasColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt740_045.N5_DatNasColumn), value, dt740_045.N5_DatNasColumn.ColumnName)
            End Set


        End Property
        ''' <summary>
        ''' The getter matches every other String column; only the setter differs, by validating its
        ''' input.
        ''' </summary>
        Public Property N5_Sesso() As [String]

            Get
                Return GetFieldString(Me(dt740_045.N5_SessoColumn), dt740_045.N5_SessoColumn.ColumnName)
            End Get
            Set(ByVal value As [String])

                ' String.Contains does a substring test against the literal rather than a match
                ' against a list of choices: "M" and "F" pass, and so do " ", "" and any piece of
                ' the literal such as "M|F", while "X" or lowercase "m" fails. Because ToString is
                ' called on value directly, a Nothing value raises NullReferenceException before
                ' the check.
                If Not (" |M|F".Contains(value.ToString())) Then
                    ' A rejected value only shows a modal message box. No exception is raised and
                    ' SetField is skipped, so the column keeps its previous value and the calling
                    ' code gets no signal that the write did not happen.
                    MsgBox(
                        String.Format(
                            "Il valore {0} non e' un valore ammesso nel combo associato alla colonna N5_Sesso della tabella 740_045",
                            value.ToString()))
                Else
                    ' Reached only for values that passed the Contains test, which are written
                    ' unchanged, with no trimming or case change.
                    SetField(Me(dt740_045.N5_SessoColumn), value, dt740_045.N5_SessoColumn.ColumnName)

                End If

            End Set


        End Property
        ''' <summary>
        ''' N5_CodComR through N5_CapRes and the N5_CodComD through N5_CapDom group further down
        ''' share the same five-column layout, each column with its own plain accessor. Nothing
        ''' copies values between the two groups.
        ''' </summary>
        Public Property N5_CodComR() As [String]

            Get
                Return GetFieldString(Me(dt740_045.N5_CodComRColumn), dt740_045.N5_CodComRColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt740_045.N5_CodComRColumn), value, dt740_045.N5_CodComRColumn.ColumnName)
            End Set


        End Property
        Public Property N5_ComRes() As [String]

            Get
                Return GetFieldString(Me(dt740_045.N5_ComResColumn), dt740_045.N5_ComResColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt740_045.N5_ComResColumn), value, dt740_045.N5_ComResColumn.ColumnName)
            End Set


        End Property
        Public Property N5_ProRes() As [String]

            Get
                Return GetFieldString(Me(dt740_045.N5_ProResColumn), dt740_045.N5_ProResColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt740_045.N5_ProResColumn), value, dt740_045.N5_ProResColumn.ColumnName)
            End Set


        End Property
        Public Property N5_IndRes() As [String]

            Get
                Return GetFieldString(Me(dt740_045.N5_IndResColumn), dt740_045.N5_IndResColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt740_045.N5_IndResColumn), value, dt740_045.N5_IndResColumn.ColumnName)
            End Set


        End Property
        Public Property N5_CapRes() As [String]

            Get
                Return GetFieldString(Me(dt740_045.N5_CapResColumn), dt740_045.N5_CapResColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt740_045.N5_CapResColumn), value, dt740_045.N5_CapResColumn.ColumnName)
            End Set


        End Property
        Public Property N5_CodComD() As [String]

            Get
                Return GetFieldString(Me(dt740_045.N5_CodComDColumn), dt740_045.N5_CodComDColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt740_045.N5_CodComDColumn), value, dt740_045.N5_CodComDColumn.ColumnName)
            End Set


        End Property
        Public Property N5_ComDom() As [String]

            Get
                Return GetFieldString(Me(dt740_045.N5_ComDomColumn), dt740_045.N5_ComDomColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt740_045.N5_ComDomColumn), value, dt740_045.N5_ComDomColumn.ColumnName)
            End Set


        End Property
        Public Property N5_ProDom() As [String]

            Get
                Return GetFieldString(Me(dt740_045.N5_ProDomColumn), dt740_045.N5_ProDomColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt740_045.N5_ProDomColumn), value, dt740_045.N5_ProDomColumn.ColumnName)
            End Set


        End Property
        Public Property N5_IndDom() As [String]

            Get
                Return GetFieldString(Me(dt740_045.N5_IndDomColumn), dt740_045.N5_IndDomColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt740_045.N5_IndDomColumn), value, dt740_045.N5_IndDomColumn.ColumnName)
            End Set


        End Property
        Public Property N5_CapDom() As [String]

            Get
                Return GetFieldString(Me(dt740_045.N5_CapDomColumn), dt740_045.N5_CapDomColumn.ColumnName)
            End Get
            Set(ByVal value As [String])
                SetField(Me(dt740_045.N5_CapDomColumn), value, dt740_045.N5_CapDomColumn.ColumnName)
            End Set


        End Property
        ''' <summary>
        ''' N5_Quota is the first Decimal column. Its plain getter always passes False as the third
        ''' argument to GetFieldDec, and its setter calls the same SetField as the String
        ''' properties, with a Decimal value.
        ''' </summary>
        Public Property N5_Quota() As [Decimal]

            Get
                Return GetFieldDec(Me(dt740_045.N5_QuotaColumn), dt740_045.N5_QuotaColumn.ColumnName, False)
            End Get
            Set(ByVal value As [Decimal])
                SetField(Me(dt740_045.N5_QuotaColumn), value, dt740_045.N5_QuotaColumn.ColumnName)
            End Set


        End Property
        ''' <summary>
        ''' This read-only overload reads the same column. It differs from the plain getter only in
        ''' forwarding the caller's bolNegative instead of False, so N5_Quota and N5_Quota(False)
        ''' make the identical GetFieldDec call.
        ''' </summary>
        Public ReadOnly Property N5_Quota(ByVal bolNegative As Boolean) As [Decimal]

            Get
                Return GetFieldDec(Me(dt740_045.N5_QuotaColumn), dt740_045.N5_QuotaColumn.ColumnName, bolNegative)
            End Get


        End Property
        ''' <summary>
        ''' N5_QuotaPer repeats the N5_Quota pairing on its own column: the plain getter passes
        ''' False, and the overload below forwards bolNegative.
        ''' </summary>
        Public Property N5_QuotaPer() As [Decimal]

            Get
                Return GetFieldDec(Me(dt740_045.N5_QuotaPerColumn), dt740_045.N5_QuotaPerColumn.ColumnName, False)
            End Get
            Set(ByVal value As [Decimal])
                SetField(Me(dt740_045.N5_QuotaPerColumn), value, dt740_045.N5_QuotaPerColumn.ColumnName)
            End Set


        End Property
        Public ReadOnly Property N5_QuotaPer(ByVal bolNegative As Boolean) As [Decimal]

            Get
                Return GetFieldDec(Me(dt740_045.N5_QuotaPerColumn), dt740_045.N5_QuotaPerColumn.ColumnName, bolNegative)
            End Get


        End Property
        ''' <summary>
        ''' N5_GGPer is the one Short column. GetFieldShort takes no Boolean, and there is no
        ''' bolNegative overload. A caller passing a wider integer outside the Short range fails in
        ''' its own conversion, before this setter runs.
        ''' </summary>
        Public Property N5_GGPer() As Short

            Get
                Return GetFieldShort(Me(dt740_045.N5_GGPerColumn), dt740_045.N5_GGPerColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt740_045.N5_GGPerColumn), value, dt740_045.N5_GGPerColumn.ColumnName)
            End Set


        End Property
        ''' <summary>
        ''' Long columns are read through GetFieldlong and use the same pairing as the Decimal ones:
        ''' the plain getter passes False, and the overload below forwards bolNegative.
        ''' </summary>
        Public Property N5_QuoImp() As Long

            Get
                Return GetFieldlong(Me(dt740_045.N5_QuoImpColumn), dt740_045.N5_QuoImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_045.N5_QuoImpColumn), value, dt740_045.N5_QuoImpColumn.ColumnName)
            End Set


        End Property
        Public ReadOnly Property N5_QuoImp(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(dt740_045.N5_QuoImpColumn), dt740_045.N5_QuoImpColumn.ColumnName, bolNegative)
            End Get


        End Property
        Public Property N5_ReddEseZFU() As Long

            Get
                Return GetFieldlong(Me(dt740_045.N5_ReddEseZFUColumn), dt740_045.N5_ReddEseZFUColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_045.N5_ReddEseZFUColumn), value, dt740_045.N5_ReddEseZFUColumn.ColumnName)
            End Set


        End Property
        Public ReadOnly Property N5_ReddEseZFU(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(dt740_045.N5_ReddEseZFUColumn), dt740_045.N5_ReddEseZFUColumn.ColumnName, bolNegative)
            End Get


        End Property
        ''' <summary>
        ''' N5_QuoRit and N5_QuoCre, with their overloads, repeat the N5_QuoImp pattern exactly,
        ''' each bound only to its own column.
        ''' </summary>
        Public Property N5_QuoRit() As Long

            Get
                Return GetFieldlong(Me(dt740_045.N5_QuoRitColumn), dt740_045.N5_QuoRitColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_045.N5_QuoRitColumn), value, dt740_045.N5_QuoRitColumn.ColumnName)
            End Set


        End Property
        Public ReadOnly Property N5_QuoRit(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(dt740_045.N5_QuoRitColumn), dt740_045.N5_QuoRitColumn.ColumnName, bolNegative)
            End Get


        End Property
        Public Property N5_QuoCre() As Long

            Get
                Return GetFieldlong(Me(dt740_045.N5_QuoCreColumn), dt740_045.N5_QuoCreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_045.N5_QuoCreColumn), value, dt740_045.N5_QuoCreColumn.ColumnName)
            End Set


        End Property
        Public ReadOnly Property N5_QuoCre(ByVal bolNegative As Boolean) As Long

            Get
                Return GetFieldlong(Me(dt740_045.N5_QuoCreColumn), dt740_045.N5_QuoCreColumn.ColumnName, bolNegative)
            End Get


        End Property
        ''' <summary>
        ''' N5_UtiCreLim is the only Long column here without a bolNegative overload, so reading it
        ''' through this class always passes False to GetFieldlong.
        ''' </summary>
        Public Property N5_UtiCreLim() As Long

            Get
                Return GetFieldlong(Me(dt740_045.N5_UtiCreLimColumn), dt740_045.N5_UtiCreLimColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Like the other numeric setters, this one accepts any Long, negative values
                ' included, and performs no range check before SetField.
                SetField(Me(dt740_045.N5_UtiCreLimColumn), value, dt740_045.N5_UtiCreLimColumn.ColumnName)
            End Set


        End Property
    End Class

End Class
