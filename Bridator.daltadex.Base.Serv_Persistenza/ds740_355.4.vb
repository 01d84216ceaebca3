' Adds typed Int64 accessors to the row class nested in ds740_355, each bound to one column of
' dt740_355. Every field comes as a pair: a read-write property whose getter calls GetFieldlong
' with the flag False and whose setter passes the value to SetField, and a read-only overload
' taking bolNegative that makes the same GetFieldlong call with the caller's flag. Every read and
' write finds the cell through Me.Item with the column object and also passes that column's
' ColumnName, so the helpers receive both the raw cell and its name. The accessors hold no state
' of their own, and none calls another, so no call order is required.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_355
    Inherits DataSetBase
    Partial Public Class _740_355Row
        Inherits DataRowBase
        ''' <summary>
        ''' Overloads appears on both declarations of this name because VB requires the keyword on
        ''' every overload of a name once one of them uses it. Keep it on both halves when adding a
        ''' new pair.
        ''' </summary>
        Public Overloads Property F10_ReddImmobiliTOT As Int64
            Get
                ' The flag is fixed at False here. So row.F10_ReddImmobiliTOT and
                ' row.F10_ReddImmobiliTOT(False) make the identical GetFieldlong call and return
                ' the same value, and only the overload below can pass True.
                Return GetFieldlong(Me.Item(dt740_355.F10_ReddImmobiliTOTColumn), dt740_355.F10_ReddImmobiliTOTColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                ' Me.Item(...) is passed as an argument. VB copies a value back into a property
                ' argument only when the matching parameter is ByRef, so whether the row cell
                ' changes depends on SetField's signature, not on this line.
                SetField(Me.Item(dt740_355.F10_ReddImmobiliTOTColumn), value, dt740_355.F10_ReddImmobiliTOTColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' A property with a parameter is read as row.F10_ReddImmobiliTOT(True). Because it is
        ''' ReadOnly and has no setter, every write must go through the parameterless form above.
        ''' </summary>
        Public Overloads ReadOnly Property F10_ReddImmobiliTOT(bolNegative As Boolean) As Int64
            Get
                ' Uses the same column and column name as the plain getter. bolNegative is
                ' forwarded unchanged and is the only difference, so whatever GetFieldlong does
                ' with it applies to this overload alone.
                Return GetFieldlong(Me.Item(dt740_355.F10_ReddImmobiliTOTColumn), dt740_355.F10_ReddImmobiliTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The cell and the ColumnName must both come from F11_SpeImmobiliColumn. Pairing one
        ''' column's cell with another column's name would still compile but would hand the helpers
        ''' mismatched information.
        ''' </summary>
        Public Overloads Property F11_SpeImmobili As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_355.F11_SpeImmobiliColumn), dt740_355.F11_SpeImmobiliColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me.Item(dt740_355.F11_SpeImmobiliColumn), value, dt740_355.F11_SpeImmobiliColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The read-only overload has no setter, so a caller passing True still writes through
        ''' F11_SpeImmobili without a flag.
        ''' </summary>
        Public Overloads ReadOnly Property F11_SpeImmobili(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_355.F11_SpeImmobiliColumn), dt740_355.F11_SpeImmobiliColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F12_AdegParStudi and F12_RicNoAnnotati share a prefix, but they read and write distinct
        ''' columns, and nothing here ties their values together.
        ''' </summary>
        Public Overloads Property F12_AdegParStudi As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_355.F12_AdegParStudiColumn), dt740_355.F12_AdegParStudiColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me.Item(dt740_355.F12_AdegParStudiColumn), value, dt740_355.F12_AdegParStudiColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F12_AdegParStudi(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_355.F12_AdegParStudiColumn), dt740_355.F12_AdegParStudiColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' When copying a pair to add a field, update all six column references: two in the getter,
        ''' two in the setter and two in the read-only overload. A leftover reference silently reads
        ''' or writes the wrong column.
        ''' </summary>
        Public Overloads Property F12_RicNoAnnotati As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_355.F12_RicNoAnnotatiColumn), dt740_355.F12_RicNoAnnotatiColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me.Item(dt740_355.F12_RicNoAnnotatiColumn), value, dt740_355.F12_RicNoAnnotatiColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F12_RicNoAnnotati(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_355.F12_RicNoAnnotatiColumn), dt740_355.F12_RicNoAnnotatiColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The accessor refers to F13_Rim92_92b_93_94Column by exact name. Renaming that column
        ''' property on dt740_355 therefore breaks this pair at compile time.
        ''' </summary>
        Public Overloads Property F13_Rim92_92b_93_94 As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_355.F13_Rim92_92b_93_94Column), dt740_355.F13_Rim92_92b_93_94Column.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me.Item(dt740_355.F13_Rim92_92b_93_94Column), value, dt740_355.F13_Rim92_92b_93_94Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F13_Rim92_92b_93_94(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_355.F13_Rim92_92b_93_94Column), dt740_355.F13_Rim92_92b_93_94Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This setter writes only its own column. F15_IntTOT is a separately stored cell, so
        ''' nothing in these accessors keeps it equal to any sum that includes F15_IntArt_96_61.
        ''' </summary>
        Public Overloads Property F15_IntArt_96_61 As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_355.F15_IntArt_96_61Column), dt740_355.F15_IntArt_96_61Column.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me.Item(dt740_355.F15_IntArt_96_61Column), value, dt740_355.F15_IntArt_96_61Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F15_IntArt_96_61(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_355.F15_IntArt_96_61Column), dt740_355.F15_IntArt_96_61Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F15_IntTOT is stored and read like any other column. Its value is whatever was last
        ''' written through its own setter or directly to the row.
        ''' </summary>
        Public Overloads Property F15_IntTOT As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_355.F15_IntTOTColumn), dt740_355.F15_IntTOTColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me.Item(dt740_355.F15_IntTOTColumn), value, dt740_355.F15_IntTOTColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F15_IntTOT(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_355.F15_IntTOTColumn), dt740_355.F15_IntTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Both getters are typed Int64, so whatever GetFieldlong returns must fit a Long. The
        ''' setter only accepts Int64, so a caller supplying a larger Decimal or Double fails at the
        ''' conversion before SetField runs.
        ''' </summary>
        Public Overloads Property F16_ImpIndedTOT As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_355.F16_ImpIndedTOTColumn), dt740_355.F16_ImpIndedTOTColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me.Item(dt740_355.F16_ImpIndedTOTColumn), value, dt740_355.F16_ImpIndedTOTColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F16_ImpIndedTOT(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_355.F16_ImpIndedTOTColumn), dt740_355.F16_ImpIndedTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F17_Oneri_c1 and F17_OneriTOT are independent cells. Setting F17_Oneri_c1 to 500 leaves
        ''' F17_OneriTOT at its previous value unless other code writes it.
        ''' </summary>
        Public Overloads Property F17_Oneri_c1 As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_355.F17_Oneri_c1Column), dt740_355.F17_Oneri_c1Column.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me.Item(dt740_355.F17_Oneri_c1Column), value, dt740_355.F17_Oneri_c1Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F17_Oneri_c1(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_355.F17_Oneri_c1Column), dt740_355.F17_Oneri_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same pattern as the other TOT columns: a plain stored value, with no calculation
        ''' performed in its getter.
        ''' </summary>
        Public Overloads Property F17_OneriTOT As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_355.F17_OneriTOTColumn), dt740_355.F17_OneriTOTColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me.Item(dt740_355.F17_OneriTOTColumn), value, dt740_355.F17_OneriTOTColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F17_OneriTOT(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_355.F17_OneriTOTColumn), dt740_355.F17_OneriTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each getter reads Me.Item at call time, so no value is cached. A write made through
        ''' SetField or directly on the row shows up on the next read.
        ''' </summary>
        Public Overloads Property F18_SpeseArt164 As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_355.F18_SpeseArt164Column), dt740_355.F18_SpeseArt164Column.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me.Item(dt740_355.F18_SpeseArt164Column), value, dt740_355.F18_SpeseArt164Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F18_SpeseArt164(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_355.F18_SpeseArt164Column), dt740_355.F18_SpeseArt164Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' "Neg" here is part of the column name only. The sign handling chosen by bolNegative is
        ''' separate from it and is passed exactly as it is for every other column.
        ''' </summary>
        Public Overloads Property F19_MinusvNeg As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_355.F19_MinusvNegColumn), dt740_355.F19_MinusvNegColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me.Item(dt740_355.F19_MinusvNegColumn), value, dt740_355.F19_MinusvNegColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F19_MinusvNeg(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_355.F19_MinusvNegColumn), dt740_355.F19_MinusvNegColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F19_MinusvTOT is not derived from F19_MinusvNeg by these accessors. Each setter touches
        ''' its own column, so callers must keep the two consistent themselves.
        ''' </summary>
        Public Overloads Property F19_MinusvTOT As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_355.F19_MinusvTOTColumn), dt740_355.F19_MinusvTOTColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me.Item(dt740_355.F19_MinusvTOTColumn), value, dt740_355.F19_MinusvTOTColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F19_MinusvTOT(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_355.F19_MinusvTOTColumn), dt740_355.F19_MinusvTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The plain getter of F20_MinusvEsenti passes False, like every other plain getter in this
        ''' class. A caller wanting the other behaviour must call the overload explicitly.
        ''' </summary>
        Public Overloads Property F20_MinusvEsenti As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_355.F20_MinusvEsentiColumn), dt740_355.F20_MinusvEsentiColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me.Item(dt740_355.F20_MinusvEsentiColumn), value, dt740_355.F20_MinusvEsentiColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F20_MinusvEsenti(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_355.F20_MinusvEsentiColumn), dt740_355.F20_MinusvEsentiColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F21_AmmNoDed_c1, F21_AmmNoDed104 and F21_AmmNoDedTOT are three separate columns. Writing
        ''' either component through its setter does not update the TOT cell.
        ''' </summary>
        Public Overloads Property F21_AmmNoDed_c1 As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_355.F21_AmmNoDed_c1Column), dt740_355.F21_AmmNoDed_c1Column.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me.Item(dt740_355.F21_AmmNoDed_c1Column), value, dt740_355.F21_AmmNoDed_c1Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F21_AmmNoDed_c1(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_355.F21_AmmNoDed_c1Column), dt740_355.F21_AmmNoDed_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same two-call shape as the other pairs: the getter passes the cell and its name to
        ''' GetFieldlong, and the setter passes the cell, value and name to SetField.
        ''' </summary>
        Public Overloads Property F21_AmmNoDed104 As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_355.F21_AmmNoDed104Column), dt740_355.F21_AmmNoDed104Column.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me.Item(dt740_355.F21_AmmNoDed104Column), value, dt740_355.F21_AmmNoDed104Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F21_AmmNoDed104(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_355.F21_AmmNoDed104Column), dt740_355.F21_AmmNoDed104Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Reading F21_AmmNoDedTOT returns what is stored in that cell, not the sum of
        ''' F21_AmmNoDed_c1 and F21_AmmNoDed104. With 100 and 40 stored in those two and nothing
        ''' written to TOT, this getter does not return 140.
        ''' </summary>
        Public Overloads Property F21_AmmNoDedTOT As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_355.F21_AmmNoDedTOTColumn), dt740_355.F21_AmmNoDedTOTColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me.Item(dt740_355.F21_AmmNoDedTOTColumn), value, dt740_355.F21_AmmNoDedTOTColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F21_AmmNoDedTOT(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_355.F21_AmmNoDedTOTColumn), dt740_355.F21_AmmNoDedTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F23_SpeseRapp_c1 and F23_SpeseRapp_c2 differ only in the column they bind, so swapping
        ''' their column references would exchange the values without any error.
        ''' </summary>
        Public Overloads Property F23_SpeseRapp_c1 As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_355.F23_SpeseRapp_c1Column), dt740_355.F23_SpeseRapp_c1Column.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me.Item(dt740_355.F23_SpeseRapp_c1Column), value, dt740_355.F23_SpeseRapp_c1Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F23_SpeseRapp_c1(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_355.F23_SpeseRapp_c1Column), dt740_355.F23_SpeseRapp_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The setter passes only the value and the column identity. Any validation or change
        ''' tracking happens inside SetField, not in this property.
        ''' </summary>
        Public Overloads Property F23_SpeseRapp_c2 As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_355.F23_SpeseRapp_c2Column), dt740_355.F23_SpeseRapp_c2Column.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me.Item(dt740_355.F23_SpeseRapp_c2Column), value, dt740_355.F23_SpeseRapp_c2Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F23_SpeseRapp_c2(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_355.F23_SpeseRapp_c2Column), dt740_355.F23_SpeseRapp_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F23_SpeseTOT is stored like the other totals. Nothing in this accessor combines
        ''' F23_SpeseRapp_c1 and F23_SpeseRapp_c2.
        ''' </summary>
        Public Overloads Property F23_SpeseTOT As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_355.F23_SpeseTOTColumn), dt740_355.F23_SpeseTOTColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me.Item(dt740_355.F23_SpeseTOTColumn), value, dt740_355.F23_SpeseTOTColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F23_SpeseTOT(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_355.F23_SpeseTOTColumn), dt740_355.F23_SpeseTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This is the last typed pair in this row class, and it follows the same get, set and
        ''' flagged-get pattern as every pair above.
        ''' </summary>
        Public Overloads Property F24_SpManutenzione As Int64
            Get
                Return GetFieldlong(Me.Item(dt740_355.F24_SpManutenzioneColumn), dt740_355.F24_SpManutenzioneColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me.Item(dt740_355.F24_SpManutenzioneColumn), value, dt740_355.F24_SpManutenzioneColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F24_SpManutenzione(bolNegative As Boolean) As Int64
            Get
                ' As with every overload here, the flag reaches GetFieldlong unchanged, so
                ' F24_SpManutenzione(False) and F24_SpManutenzione return the same value.
                Return GetFieldlong(Me.Item(dt740_355.F24_SpManutenzioneColumn), dt740_355.F24_SpManutenzioneColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class    'Riga DataTable

End Class    'DataSet
