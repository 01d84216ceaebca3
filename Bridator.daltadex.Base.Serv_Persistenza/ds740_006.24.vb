' Exposes each column of table 740_006 as a typed property on the dataset's row class, so callers
' read and write fields without handling raw Object values. Every getter takes the cell from the
' DataRow indexer and hands it, with the column name, to a DataRowBase helper: GetFieldShort,
' GetFieldlong or GetFieldString. Every setter writes through SetField(Of T) in the same way. Most
' Int64 columns come in pairs: a read/write property that always passes False as the Boolean flag,
' and a read-only overload that passes the caller's flag. The only input check is on F130_Art167,
' and the row itself is the only state the accessors share.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_006
    Inherits DataSetBase

    Partial Public Class _740_006Row
        Inherits DataRowBase


        ''' <summary>
        ''' Read-only, and no setter is declared for it in this class, so callers cannot assign this
        ''' column through this member. The Boolean is forwarded untouched to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property AV_ImpEstereC2(ByVal bolNegative As Boolean) As Int64
            Get
                ' The cell object comes from the DataRow indexer and the column name is passed
                ' alongside it. Whatever the row holds, including DBNull, is turned into an Int64
                ' inside GetFieldlong.
                Return GetFieldlong(Me(Me.dt740_006.AV_ImpEstereC2Column), Me.dt740_006.AV_ImpEstereC2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int16 column read through GetFieldShort. Unlike F130_Art167, its setter accepts any
        ''' Int16 with no range check.
        ''' </summary>
        Public Property NumModECred() As Int16
            Get
                Return GetFieldShort(Me(Me.dt740_006.NumModECredColumn), Me.dt740_006.NumModECredColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Writes through SetField(Of Int16) rather than assigning the indexer directly, so
                ' any handling the base class does on write also applies here.
                SetField(Of Int16)(Me(Me.dt740_006.NumModECredColumn), value, Me.dt740_006.NumModECredColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Int16 column that should hold only 0, 1 or 2, the values the error message ties to a
        ''' combo box.
        ''' </summary>
        Public Property F130_Art167() As Int16
            Get
                Return GetFieldShort(Me(Me.dt740_006.F130_Art167Column), Me.dt740_006.F130_Art167Column.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' A substring test on "0|1|2". An Int16 prints only as digits with an optional
                ' minus sign, so the only matching substrings are "0", "1" and "2". For example, 1
                ' gives "1" and passes; 12 gives "12" and -1 gives "-1", and both fail because
                ' neither appears in "0|1|2".
                If Not "0|1|2".Contains(value.ToString()) Then
                    ' On rejection the user sees a modal message, nothing is stored and no
                    ' exception is raised. The row keeps its earlier value, so a caller can detect
                    ' the refusal only by reading the property back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna F130_Art167 della tabella 740_006", value.ToString()))
                Else
                    ' Reached only for 0, 1 or 2.
                    SetField(Of Int16)(Me(Me.dt740_006.F130_Art167Column), value, Me.dt740_006.F130_Art167Column.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' String column with no validation. The value, Nothing included, goes straight to
        ''' SetField(Of String).
        ''' </summary>
        Public Property F130_CodIdEst() As String
            Get
                Return GetFieldString(Me(Me.dt740_006.F130_CodIdEstColumn), Me.dt740_006.F130_CodIdEstColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Any length or content checks are left to SetField or to the column definition.
                SetField(Of String)(Me(Me.dt740_006.F130_CodIdEstColumn), value, Me.dt740_006.F130_CodIdEstColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same pass-through pattern as F130_CodIdEst.
        ''' </summary>
        Public Property F130_CodEst() As String
            Get
                Return GetFieldString(Me(Me.dt740_006.F130_CodEstColumn), Me.dt740_006.F130_CodEstColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(Me.dt740_006.F130_CodEstColumn), value, Me.dt740_006.F130_CodEstColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' First of the paired Int64 accessors. The getter hard-codes False, so F130_Periodo5
        ''' returns the same as F130_Periodo5(False).
        ''' </summary>
        Public Property F130_Periodo5() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_006.F130_Periodo5Column), Me.dt740_006.F130_Periodo5Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The setter belongs only to the parameterless form. The flagged overload below
                ' has no setter, so all writes go through this one.
                SetField(Of Int64)(Me(Me.dt740_006.F130_Periodo5Column), value, Me.dt740_006.F130_Periodo5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads the same column as the property above. Only the flag changes, so both forms always
        ''' see the same stored value.
        ''' </summary>
        Public ReadOnly Property F130_Periodo5(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_006.F130_Periodo5Column), Me.dt740_006.F130_Periodo5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pairing as F130_Periodo5: the read/write form passes False, and the read-only
        ''' overload passes the caller's flag.
        ''' </summary>
        Public Property F130_Periodo4() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_006.F130_Periodo4Column), Me.dt740_006.F130_Periodo4Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(Me.dt740_006.F130_Periodo4Column), value, Me.dt740_006.F130_Periodo4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of F130_Periodo4. To assign the column, use the parameterless property.
        ''' </summary>
        Public ReadOnly Property F130_Periodo4(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_006.F130_Periodo4Column), Me.dt740_006.F130_Periodo4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Follows the pattern of the other period columns, and its setter likewise has no checks.
        ''' </summary>
        Public Property F130_Periodo3() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_006.F130_Periodo3Column), Me.dt740_006.F130_Periodo3Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(Me.dt740_006.F130_Periodo3Column), value, Me.dt740_006.F130_Periodo3Column.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' Flagged read of F130_Periodo3.
        ''' </summary>
        Public ReadOnly Property F130_Periodo3(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_006.F130_Periodo3Column), Me.dt740_006.F130_Periodo3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Paired Int64 accessor for F130_Periodo2.
        ''' </summary>
        Public Property F130_Periodo2() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_006.F130_Periodo2Column), Me.dt740_006.F130_Periodo2Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(Me.dt740_006.F130_Periodo2Column), value, Me.dt740_006.F130_Periodo2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of F130_Periodo2, forwarded to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property F130_Periodo2(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_006.F130_Periodo2Column), Me.dt740_006.F130_Periodo2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Paired Int64 accessor for F130_Periodo1, the last of the five period columns.
        ''' </summary>
        Public Property F130_Periodo1() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_006.F130_Periodo1Column), Me.dt740_006.F130_Periodo1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(Me.dt740_006.F130_Periodo1Column), value, Me.dt740_006.F130_Periodo1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of F130_Periodo1.
        ''' </summary>
        Public ReadOnly Property F130_Periodo1(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_006.F130_Periodo1Column), Me.dt740_006.F130_Periodo1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Paired Int64 accessor. Nothing here links this column to the period columns: no sum or
        ''' consistency check is made when any of them is set.
        ''' </summary>
        Public Property F130_PerdNetta() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_006.F130_PerdNettaColumn), Me.dt740_006.F130_PerdNettaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(Me.dt740_006.F130_PerdNettaColumn), value, Me.dt740_006.F130_PerdNettaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of F130_PerdNetta.
        ''' </summary>
        Public ReadOnly Property F130_PerdNetta(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_006.F130_PerdNettaColumn), Me.dt740_006.F130_PerdNettaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Paired Int64 accessor for F130_ReddImp, stored exactly as given.
        ''' </summary>
        Public Property F130_ReddImp() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_006.F130_ReddImpColumn), Me.dt740_006.F130_ReddImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(Me.dt740_006.F130_ReddImpColumn), value, Me.dt740_006.F130_ReddImpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of F130_ReddImp.
        ''' </summary>
        Public ReadOnly Property F130_ReddImp(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_006.F130_ReddImpColumn), Me.dt740_006.F130_ReddImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Paired Int64 accessor for F130_PerdNettaRes. Like F130_PerdNetta, it is written
        ''' independently of every other column.
        ''' </summary>
        Public Property F130_PerdNettaRes() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_006.F130_PerdNettaResColumn), Me.dt740_006.F130_PerdNettaResColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(Me.dt740_006.F130_PerdNettaResColumn), value, Me.dt740_006.F130_PerdNettaResColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of F130_PerdNettaRes.
        ''' </summary>
        Public ReadOnly Property F130_PerdNettaRes(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_006.F130_PerdNettaResColumn), Me.dt740_006.F130_PerdNettaResColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Paired Int64 accessor. The read/write form passes False to GetFieldlong.
        ''' </summary>
        Public Property Sinistri_c2() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_006.Sinistri_c2Column), Me.dt740_006.Sinistri_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(Me.dt740_006.Sinistri_c2Column), value, Me.dt740_006.Sinistri_c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of Sinistri_c2.
        ''' </summary>
        Public ReadOnly Property Sinistri_c2(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_006.Sinistri_c2Column), Me.dt740_006.Sinistri_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Paired Int64 accessor for RisTecniche_c3.
        ''' </summary>
        Public Property RisTecniche_c3() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_006.RisTecniche_c3Column), Me.dt740_006.RisTecniche_c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(Me.dt740_006.RisTecniche_c3Column), value, Me.dt740_006.RisTecniche_c3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of RisTecniche_c3.
        ''' </summary>
        Public ReadOnly Property RisTecniche_c3(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_006.RisTecniche_c3Column), Me.dt740_006.RisTecniche_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Paired Int64 accessor for UtiPar.
        ''' </summary>
        Public Property UtiPar() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_006.UtiParColumn), Me.dt740_006.UtiParColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(Me.dt740_006.UtiParColumn), value, Me.dt740_006.UtiParColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of UtiPar.
        ''' </summary>
        Public ReadOnly Property UtiPar(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_006.UtiParColumn), Me.dt740_006.UtiParColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' First of three PerditeComp columns. Each one is read and written on its own, and no code
        ''' here relates one to another.
        ''' </summary>
        Public Property PerditeComp_c2() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_006.PerditeComp_c2Column), Me.dt740_006.PerditeComp_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(Me.dt740_006.PerditeComp_c2Column), value, Me.dt740_006.PerditeComp_c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of PerditeComp_c2.
        ''' </summary>
        Public ReadOnly Property PerditeComp_c2(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_006.PerditeComp_c2Column), Me.dt740_006.PerditeComp_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Paired Int64 accessor for PerditeComp_c3.
        ''' </summary>
        Public Property PerditeComp_c3() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_006.PerditeComp_c3Column), Me.dt740_006.PerditeComp_c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(Me.dt740_006.PerditeComp_c3Column), value, Me.dt740_006.PerditeComp_c3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of PerditeComp_c3.
        ''' </summary>
        Public ReadOnly Property PerditeComp_c3(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_006.PerditeComp_c3Column), Me.dt740_006.PerditeComp_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Paired Int64 accessor for PerditeComp_c4.
        ''' </summary>
        Public Property PerditeComp_c4() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_006.PerditeComp_c4Column), Me.dt740_006.PerditeComp_c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(Me.dt740_006.PerditeComp_c4Column), value, Me.dt740_006.PerditeComp_c4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of PerditeComp_c4.
        ''' </summary>
        Public ReadOnly Property PerditeComp_c4(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_006.PerditeComp_c4Column), Me.dt740_006.PerditeComp_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Paired Int64 accessor for Reddito_ENC_PF.
        ''' </summary>
        Public Property Reddito_ENC_PF() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_006.Reddito_ENC_PFColumn), Me.dt740_006.Reddito_ENC_PFColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(Me.dt740_006.Reddito_ENC_PFColumn), value, Me.dt740_006.Reddito_ENC_PFColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of Reddito_ENC_PF.
        ''' </summary>
        Public ReadOnly Property Reddito_ENC_PF(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_006.Reddito_ENC_PFColumn), Me.dt740_006.Reddito_ENC_PFColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Paired Int64 accessor for ReddEstero. It is not tied to AV_ImpEstereC2 or to the F130
        ''' foreign-code strings in any way.
        ''' </summary>
        Public Property ReddEstero() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_006.ReddEsteroColumn), Me.dt740_006.ReddEsteroColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(Me.dt740_006.ReddEsteroColumn), value, Me.dt740_006.ReddEsteroColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of ReddEstero.
        ''' </summary>
        Public ReadOnly Property ReddEstero(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_006.ReddEsteroColumn), Me.dt740_006.ReddEsteroColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' First of three S37 columns. The increase, decrease and Rid values are stored separately,
        ''' and nothing here nets one against another.
        ''' </summary>
        Public Property S37IncrCap() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_006.S37IncrCapColumn), Me.dt740_006.S37IncrCapColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(Me.dt740_006.S37IncrCapColumn), value, Me.dt740_006.S37IncrCapColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of S37IncrCap.
        ''' </summary>
        Public ReadOnly Property S37IncrCap(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_006.S37IncrCapColumn), Me.dt740_006.S37IncrCapColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Paired Int64 accessor for S37DecrCap.
        ''' </summary>
        Public Property S37DecrCap() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_006.S37DecrCapColumn), Me.dt740_006.S37DecrCapColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(Me.dt740_006.S37DecrCapColumn), value, Me.dt740_006.S37DecrCapColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of S37DecrCap.
        ''' </summary>
        Public ReadOnly Property S37DecrCap(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_006.S37DecrCapColumn), Me.dt740_006.S37DecrCapColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Paired Int64 accessor for S37Rid, the last column exposed by this row type.
        ''' </summary>
        Public Property S37Rid() As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_006.S37RidColumn), Me.dt740_006.S37RidColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(Me.dt740_006.S37RidColumn), value, Me.dt740_006.S37RidColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of S37Rid. As with every other overload, the Boolean goes to GetFieldlong
        ''' unchanged.
        ''' </summary>
        Public ReadOnly Property S37Rid(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_006.S37RidColumn), Me.dt740_006.S37RidColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
