Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_006
    Inherits DataSetBase

    Partial Public Class _740_006Row
        Inherits DataRowBase

        ''' <summary>
        ''' Every Long amount in this class follows this pattern. A read/write property always
        ''' passes False as the sign flag, and a ReadOnly overload passes bolNegative through. A
        ''' new amount field needs both, and each must name the same column twice: once for the
        ''' cell and once for its name. In VB, once one overload of a name is marked Overloads,
        ''' every overload of it in the class must be too.
        ''' </summary>
        Public Overloads Property TotAccontoCeduto() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_006.TotAccontoCedutoColumn), Me.dt740_006.TotAccontoCedutoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter stores the Long as given; no sign handling happens on write. The
                ' column name is taken from the column object rather than written as a
                ' literal, so it always matches the column in dt740_006.
                SetField(Me(Me.dt740_006.TotAccontoCedutoColumn), value, Me.dt740_006.TotAccontoCedutoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads the same column as TotAccontoCeduto(), but the caller supplies
        ''' the sign flag. The parameterless getter is exactly this call with False. The
        ''' overload is ReadOnly, so the flag affects only what is read, never what is stored.
        ''' </summary>
        Public Overloads ReadOnly Property TotAccontoCeduto(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_006.TotAccontoCedutoColumn), Me.dt740_006.TotAccontoCedutoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' SpNewCostEsPrec keeps the usual pair: this read/write form and the ReadOnly form below
        ''' both use SpNewCostEsPrecColumn, so a value written here is the cell that either form
        ''' reads back.
        ''' </summary>
        Public Overloads Property SpNewCostEsPrec() As Long
            Get
                ' The Me(...) indexer, given the column object, yields this row's cell.
                ' GetFieldlong receives that cell, the column's name and the fixed False flag, and
                ' its Long result is returned as it is.
                Return GetFieldlong(Me(Me.dt740_006.SpNewCostEsPrecColumn), Me.dt740_006.SpNewCostEsPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writes go only through this setter. The overload below has a parameter and no
                ' Set, so an assignment such as SpNewCostEsPrec(True) = x does not compile.
                SetField(Me(Me.dt740_006.SpNewCostEsPrecColumn), value, Me.dt740_006.SpNewCostEsPrecColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property SpNewCostEsPrec(ByVal bolNegative As Boolean) As Long
            Get
                ' A call written as SpNewCostEsPrec(True) binds to this overload. Without an
                ' argument, SpNewCostEsPrec binds to the read/write form above, which always
                ' passes False.
                Return GetFieldlong(Me(Me.dt740_006.SpNewCostEsPrecColumn), Me.dt740_006.SpNewCostEsPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' SpNewCostEsCorr, SpNewCostImpDed and SpNewCostResiduo each have their own column.
        ''' Setting one never recalculates the others, so any total or remainder among them must be
        ''' worked out by the caller before it is stored.
        ''' </summary>
        Public Overloads Property SpNewCostEsCorr() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_006.SpNewCostEsCorrColumn), Me.dt740_006.SpNewCostEsCorrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter takes a whole Long. Where the caller's file allows the implicit
                ' conversion, a Double or Decimal is converted before SetField runs, and VB rounds
                ' halves to the even number: 2.5 becomes 2 and 3.5 becomes 4.
                SetField(Me(Me.dt740_006.SpNewCostEsCorrColumn), value, Me.dt740_006.SpNewCostEsCorrColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property SpNewCostEsCorr(ByVal bolNegative As Boolean) As Long
            Get
                ' This overload returns the same type as the read/write form. Code can therefore
                ' switch between the two reads without changing its own Long variables.
                Return GetFieldlong(Me(Me.dt740_006.SpNewCostEsCorrColumn), Me.dt740_006.SpNewCostEsCorrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property SpNewCostImpDed() As Long
            Get
                ' The column object is taken from dt740_006 on each call, not cached in the row. A
                ' later read always uses whatever SpNewCostImpDedColumn returns at that moment.
                Return GetFieldlong(Me(Me.dt740_006.SpNewCostImpDedColumn), Me.dt740_006.SpNewCostImpDedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_006.SpNewCostImpDedColumn), value, Me.dt740_006.SpNewCostImpDedColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property SpNewCostImpDed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_006.SpNewCostImpDedColumn), Me.dt740_006.SpNewCostImpDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property SpNewCostResiduo() As Long
            Get
                ' SpNewCostResiduo is stored, not derived. The getter returns the saved cell even
                ' if the other SpNewCost columns have changed since it was written.
                Return GetFieldlong(Me(Me.dt740_006.SpNewCostResiduoColumn), Me.dt740_006.SpNewCostResiduoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' None of the setters in this class reads another property or column. The fields
                ' can be assigned in any order, and no setter needs another to have run first.
                SetField(Me(Me.dt740_006.SpNewCostResiduoColumn), value, Me.dt740_006.SpNewCostResiduoColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property SpNewCostResiduo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_006.SpNewCostResiduoColumn), Me.dt740_006.SpNewCostResiduoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is a Short, so only values from -32768 to 32767 fit. Unlike the amount fields,
        ''' it is read with GetFieldShort, which takes no sign flag, so there is no bolNegative
        ''' overload for it.
        ''' </summary>
        Public Overloads Property NumModUtiliEst() As Short
            Get
                ' GetFieldShort gets only the cell and the column name. It decides what an empty
                ' cell turns into, and this getter returns its Short unchanged.
                Return GetFieldShort(Me(Me.dt740_006.NumModUtiliEstColumn), Me.dt740_006.NumModUtiliEstColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' A caller assigning an Integer such as 40000 fails in the conversion to the Short
                ' parameter, before SetField is reached. A value such as 1200 passes through as it
                ' is.
                SetField(Me(Me.dt740_006.NumModUtiliEstColumn), value, Me.dt740_006.NumModUtiliEstColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TotUtiliDistribuiti and the four TotCred amounts after it are separate Long columns with
        ''' the same paired accessors. Nothing here checks that one stays below or equal to another.
        ''' </summary>
        Public Overloads Property TotUtiliDistribuiti() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_006.TotUtiliDistribuitiColumn), Me.dt740_006.TotUtiliDistribuitiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_006.TotUtiliDistribuitiColumn), value, Me.dt740_006.TotUtiliDistribuitiColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TotUtiliDistribuiti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_006.TotUtiliDistribuitiColumn), Me.dt740_006.TotUtiliDistribuitiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property TotCredRedditi() As Long
            Get
                ' This is a plain read with the flag at False, like the other parameterless amount
                ' getters. Use TotCredRediti's overload below only when the caller wants to choose
                ' the flag itself.
                Return GetFieldlong(Me(Me.dt740_006.TotCredRedditiColumn), Me.dt740_006.TotCredRedditiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_006.TotCredRedditiColumn), value, Me.dt740_006.TotCredRedditiColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TotCredRedditi(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_006.TotCredRedditiColumn), Me.dt740_006.TotCredRedditiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property TotCredReddPN() As Long
            Get
                ' TotCredReddPN is a column distinct from TotCredRedditi. Writing one does not
                ' copy into or adjust the other.
                Return GetFieldlong(Me(Me.dt740_006.TotCredReddPNColumn), Me.dt740_006.TotCredReddPNColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_006.TotCredReddPNColumn), value, Me.dt740_006.TotCredReddPNColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TotCredReddPN(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_006.TotCredReddPNColumn), Me.dt740_006.TotCredReddPNColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property TotCredUtiliDist() As Long
            Get
                ' TotCredUtiliDist and TotCredUtiliPN mirror TotCredRedditi and TotCredReddPN:
                ' four independent cells with no link kept between them by this class.
                Return GetFieldlong(Me(Me.dt740_006.TotCredUtiliDistColumn), Me.dt740_006.TotCredUtiliDistColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_006.TotCredUtiliDistColumn), value, Me.dt740_006.TotCredUtiliDistColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TotCredUtiliDist(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_006.TotCredUtiliDistColumn), Me.dt740_006.TotCredUtiliDistColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property TotCredUtiliPN() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_006.TotCredUtiliPNColumn), Me.dt740_006.TotCredUtiliPNColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The column name passed to SetField is read from TotCredUtiliPNColumn.ColumnName.
                ' Renaming the column in dt740_006 updates both the cell lookup and the reported
                ' name together.
                SetField(Me(Me.dt740_006.TotCredUtiliPNColumn), value, Me.dt740_006.TotCredUtiliPNColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TotCredUtiliPN(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_006.TotCredUtiliPNColumn), Me.dt740_006.TotCredUtiliPNColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Text fields are read with GetFieldString, which takes no sign flag. This field and
        ''' TipoContrattoA, B and C therefore have only the read/write form.
        ''' </summary>
        Public Overloads Property PossessoDoc() As String
            Get
                ' The cell and the column name go to GetFieldString. This getter adds no trimming
                ' or defaulting of its own, so the text comes back exactly as GetFieldString
                ' returns it.
                Return GetFieldString(Me(Me.dt740_006.PossessoDocColumn), Me.dt740_006.PossessoDocColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The string is handed to SetField untouched. No trimming, case change or length
                ' check happens here, and Nothing is passed on as Nothing.
                SetField(Me(Me.dt740_006.PossessoDocColumn), value, Me.dt740_006.PossessoDocColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TipoContrattoA, B and C are three parallel text columns, each with its own column
        ''' object. Changing one of them leaves the other two cells as they were.
        ''' </summary>
        Public Overloads Property TipoContrattoA() As String
            Get
                Return GetFieldString(Me(Me.dt740_006.TipoContrattoAColumn), Me.dt740_006.TipoContrattoAColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_006.TipoContrattoAColumn), value, Me.dt740_006.TipoContrattoAColumn.ColumnName)
            End Set
        End Property

        Public Overloads Property TipoContrattoB() As String
            Get
                Return GetFieldString(Me(Me.dt740_006.TipoContrattoBColumn), Me.dt740_006.TipoContrattoBColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_006.TipoContrattoBColumn), value, Me.dt740_006.TipoContrattoBColumn.ColumnName)
            End Set
        End Property

        Public Overloads Property TipoContrattoC() As String
            Get
                Return GetFieldString(Me(Me.dt740_006.TipoContrattoCColumn), Me.dt740_006.TipoContrattoCColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_006.TipoContrattoCColumn), value, Me.dt740_006.TipoContrattoCColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CompPositivi and CompNegativi live in two separate columns. Nothing here nets one
        ''' against the other, so any combined figure must be formed by reading both.
        ''' </summary>
        Public Overloads Property CompPositivi() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_006.CompPositiviColumn), Me.dt740_006.CompPositiviColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_006.CompPositiviColumn), value, Me.dt740_006.CompPositiviColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property CompPositivi(ByVal bolNegative As Boolean) As Long
            Get
                ' The same stored cell is read by CompPositivi(False) and CompPositivi(True). Any
                ' difference between those two results comes from GetFieldlong's handling of the
                ' flag alone.
                Return GetFieldlong(Me(Me.dt740_006.CompPositiviColumn), Me.dt740_006.CompPositiviColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CompNegativi is read with the flag fixed at False, exactly like CompPositivi. A
        ''' different sign treatment for this field comes only from the caller choosing the
        ''' bolNegative overload, not from the property itself.
        ''' </summary>
        Public Overloads Property CompNegativi() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_006.CompNegativiColumn), Me.dt740_006.CompNegativiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' No setter takes bolNegative. The sign of what is stored is the sign that the
                ' caller's Long already carries.
                SetField(Me(Me.dt740_006.CompNegativiColumn), value, Me.dt740_006.CompNegativiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The same column as CompNegativi(), so both forms always see the same stored value;
        ''' only the flag passed to GetFieldlong differs.
        ''' </summary>
        Public Overloads ReadOnly Property CompNegativi(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_006.CompNegativiColumn), Me.dt740_006.CompNegativiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property PerdNoCompPNIres() As Long
            Get
                ' PerdNoCompPNIres is an ordinary amount pair. Its two getters differ only in the
                ' flag, and its setter writes the value straight into PerdNoCompPNIresColumn.
                Return GetFieldlong(Me(Me.dt740_006.PerdNoCompPNIresColumn), Me.dt740_006.PerdNoCompPNIresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_006.PerdNoCompPNIresColumn), value, Me.dt740_006.PerdNoCompPNIresColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property PerdNoCompPNIres(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_006.PerdNoCompPNIresColumn), Me.dt740_006.PerdNoCompPNIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AvegTerrReddito_1, _2 and _3 are three separate columns with identical accessors.
        ''' Nothing here links, orders or totals them, so any such rule must be kept by the code
        ''' that fills them.
        ''' </summary>
        Public Overloads Property AvegTerrReddito_1() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_006.AvegTerrReddito_1Column), Me.dt740_006.AvegTerrReddito_1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_006.AvegTerrReddito_1Column), value, Me.dt740_006.AvegTerrReddito_1Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property AvegTerrReddito_1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_006.AvegTerrReddito_1Column), Me.dt740_006.AvegTerrReddito_1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property AvegTerrReddito_2() As Long
            Get
                ' Only the numeric suffix tells the AvegTerrReddito columns apart. Adding a fourth
                ' would need its own column in dt740_006 and its own read/write and ReadOnly
                ' properties here.
                Return GetFieldlong(Me(Me.dt740_006.AvegTerrReddito_2Column), Me.dt740_006.AvegTerrReddito_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_006.AvegTerrReddito_2Column), value, Me.dt740_006.AvegTerrReddito_2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property AvegTerrReddito_2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_006.AvegTerrReddito_2Column), Me.dt740_006.AvegTerrReddito_2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property AvegTerrReddito_3() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_006.AvegTerrReddito_3Column), Me.dt740_006.AvegTerrReddito_3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Setting AvegTerrReddito_3 does not require _1 or _2 to be filled first. Each of
                ' the three setters touches its own cell only.
                SetField(Me(Me.dt740_006.AvegTerrReddito_3Column), value, Me.dt740_006.AvegTerrReddito_3Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property AvegTerrReddito_3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_006.AvegTerrReddito_3Column), Me.dt740_006.AvegTerrReddito_3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property ReddPartAltro() As Long
            Get
                ' ReddPartAltro has no special handling. It follows the same read with False, the
                ' same write of the caller's Long, and the same bolNegative overload below.
                Return GetFieldlong(Me(Me.dt740_006.ReddPartAltroColumn), Me.dt740_006.ReddPartAltroColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_006.ReddPartAltroColumn), value, Me.dt740_006.ReddPartAltroColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property ReddPartAltro(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_006.ReddPartAltroColumn), Me.dt740_006.ReddPartAltroColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property TotOnPas() As Long
            Get
                ' TotOnPas holds a stored total. The accessor does not add up any other field, so
                ' the value must be computed before it is assigned.
                Return GetFieldlong(Me(Me.dt740_006.TotOnPasColumn), Me.dt740_006.TotOnPasColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_006.TotOnPasColumn), value, Me.dt740_006.TotOnPasColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TotOnPas(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_006.TotOnPasColumn), Me.dt740_006.TotOnPasColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property TotRicComp() As Long
            Get
                ' TotRicComp is the last amount pair in the row class. As with every pair here,
                ' the parameterless getter equals the overload below called with False.
                Return GetFieldlong(Me(Me.dt740_006.TotRicCompColumn), Me.dt740_006.TotRicCompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_006.TotRicCompColumn), value, Me.dt740_006.TotRicCompColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TotRicComp(ByVal bolNegative As Boolean) As Long
            Get
                ' Because each accessor reads its own column through dt740_006 on every call, this
                ' overload sees a value written through TotRicComp's setter immediately, with no
                ' separate refresh step.
                Return GetFieldlong(Me(Me.dt740_006.TotRicCompColumn), Me.dt740_006.TotRicCompColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
