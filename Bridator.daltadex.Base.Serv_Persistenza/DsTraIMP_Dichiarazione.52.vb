' Extends the typed dataset's _IMP_280 table and row classes with strongly typed access to their
' data. The table exposes its columns through read-only properties backed by cached DataColumn
' fields, and adds typed row creation, adding, removing, enumeration and lookup by a five-part
' key. Rows are built only through NewRowFromBuilder, so the table's NewRow and load paths yield
' _IMP_280Row objects. Each row caches its owning table in dtIMP_280 at construction and uses it
' to reach the column objects. Every typed read goes through GetFieldString or GetFieldlong and
' every write through SetField, passing both the cell's current value and the column name.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _IMP_280DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Each ...Column property returns the DataColumn held in its matching dc field instead of
        ''' looking the column up by name on every call, so rows and callers can index with the
        ''' column object directly. The property returns the field exactly as it stands, so it only
        ''' refers to this table's column once that field has been bound.
        ''' </summary>
        Public ReadOnly Property AltreSpCoCoCoColumn() As DataColumn
            Get
                Return Me.dcAltreSpCoCoCo
            End Get
        End Property

        Public ReadOnly Property AltreSpP_TerziColumn() As DataColumn
            Get
                Return Me.dcAltreSpP_Terzi
            End Get
        End Property

        Public ReadOnly Property AltreSpLavDipColumn() As DataColumn
            Get
                Return Me.dcAltreSpLavDip
            End Get
        End Property

        Public ReadOnly Property SpBeni516EuroColumn() As DataColumn
            Get
                Return Me.dcSpBeni516Euro
            End Get
        End Property

        Public ReadOnly Property AmmBeniStrumColumn() As DataColumn
            Get
                Return Me.dcAmmBeniStrum
            End Get
        End Property

        Public ReadOnly Property AltreQuoteAmmColumn() As DataColumn
            Get
                Return Me.dcAltreQuoteAmm
            End Get
        End Property

        Public ReadOnly Property AccantonamentiColumn() As DataColumn
            Get
                Return Me.dcAccantonamenti
            End Get
        End Property

        Public ReadOnly Property AbRivisteGiornaliColumn() As DataColumn
            Get
                Return Me.dcAbRivisteGiornali
            End Get
        End Property

        Public ReadOnly Property AltriOneriGestColumn() As DataColumn
            Get
                Return Me.dcAltriOneriGest
            End Get
        End Property

        Public ReadOnly Property AssSoloLavoroColumn() As DataColumn
            Get
                Return Me.dcAssSoloLavoro
            End Get
        End Property

        Public ReadOnly Property AltriCompNegColumn() As DataColumn
            Get
                Return Me.dcAltriCompNeg
            End Get
        End Property

        Public ReadOnly Property AltroGestFinColumn() As DataColumn
            Get
                Return Me.dcAltroGestFin
            End Get
        End Property

        Public ReadOnly Property AltriIntOneriFinColumn() As DataColumn
            Get
                Return Me.dcAltriIntOneriFin
            End Get
        End Property

        Public ReadOnly Property BeniLocNoFinColumn() As DataColumn
            Get
                Return Me.dcBeniLocNoFin
            End Get
        End Property

        Public ReadOnly Property BeniLocFinColumn() As DataColumn
            Get
                Return Me.dcBeniLocFin
            End Get
        End Property

        Public ReadOnly Property AltriBeniStrumColumn() As DataColumn
            Get
                Return Me.dcAltriBeniStrum
            End Get
        End Property

        Public ReadOnly Property ContrAmmSociColumn() As DataColumn
            Get
                Return Me.dcContrAmmSoci
            End Get
        End Property

        Public ReadOnly Property CanoniB_StrumColumn() As DataColumn
            Get
                Return Me.dcCanoniB_Strum
            End Get
        End Property

        Public ReadOnly Property RicaviColumn() As DataColumn
            Get
                Return Me.dcRicavi
            End Get
        End Property

        Public ReadOnly Property AltriProvColumn() As DataColumn
            Get
                Return Me.dcAltriProv
            End Get
        End Property

        Public ReadOnly Property AltriProvPosTotColumn() As DataColumn
            Get
                Return Me.dcAltriProvPosTot
            End Get
        End Property

        ''' <summary>
        ''' The EsIni/RimFin pairs (opere, merci totals, merci minimums) are separate columns
        ''' exposed identically; nothing in this table relates one to the other, so any calculation
        ''' that combines them happens in the code that reads the rows.
        ''' </summary>
        Public ReadOnly Property EsIniOpereColumn() As DataColumn
            Get
                Return Me.dcEsIniOpere
            End Get
        End Property

        Public ReadOnly Property RimFinOpereColumn() As DataColumn
            Get
                Return Me.dcRimFinOpere
            End Get
        End Property

        Public ReadOnly Property EsIniMerci_TotColumn() As DataColumn
            Get
                Return Me.dcEsIniMerci_Tot
            End Get
        End Property

        Public ReadOnly Property RimFinMerci_TotColumn() As DataColumn
            Get
                Return Me.dcRimFinMerci_Tot
            End Get
        End Property

        Public ReadOnly Property SpeAcqServiziCalcColumn() As DataColumn
            Get
                Return Me.dcSpeAcqServiziCalc
            End Get
        End Property

        Public ReadOnly Property EsIniMerci_MinColumn() As DataColumn
            Get
                Return Me.dcEsIniMerci_Min
            End Get
        End Property

        Public ReadOnly Property RimFinMerci_MinColumn() As DataColumn
            Get
                Return Me.dcRimFinMerci_Min
            End Get
        End Property

        Public ReadOnly Property AltriCostiServCalcColumn() As DataColumn
            Get
                Return Me.dcAltriCostiServCalc
            End Get
        End Property

        Public ReadOnly Property CostoGodiColumn() As DataColumn
            Get
                Return Me.dcCostoGodi
            End Get
        End Property

        Public ReadOnly Property SpeseLavDipColumn() As DataColumn
            Get
                Return Me.dcSpeseLavDip
            End Get
        End Property

        Public ReadOnly Property QuoAmmSpeColumn() As DataColumn
            Get
                Return Me.dcQuoAmmSpe
            End Get
        End Property

        Public ReadOnly Property Accantonamenti_TotColumn() As DataColumn
            Get
                Return Me.dcAccantonamenti_Tot
            End Get
        End Property

        Public ReadOnly Property Accantonamenti_IndColumn() As DataColumn
            Get
                Return Me.dcAccantonamenti_Ind
            End Get
        End Property

        Public ReadOnly Property OneriDiversiColumn() As DataColumn
            Get
                Return Me.dcOneriDiversi
            End Get
        End Property

        Public ReadOnly Property GestioneFinCalcColumn() As DataColumn
            Get
                Return Me.dcGestioneFinCalc
            End Get
        End Property

        Public ReadOnly Property InteressiFinCalcColumn() As DataColumn
            Get
                Return Me.dcInteressiFinCalc
            End Get
        End Property

        Public ReadOnly Property ValBeniStrColumn() As DataColumn
            Get
                Return Me.dcValBeniStr
            End Get
        End Property

        Public ReadOnly Property QuadraturaColumn() As DataColumn
            Get
                Return Me.dcQuadratura
            End Get
        End Property

        Public ReadOnly Property RedditoColumn() As DataColumn
            Get
                Return Me.dcReddito
            End Get
        End Property

        Public ReadOnly Property TerFabbImpoColumn() As DataColumn
            Get
                Return Me.dcTerFabbImpo
            End Get
        End Property

        ''' <summary>
        ''' The _Flag columns here and below are plain columns with their own accessors; the table
        ''' does not tie a flag column to the amount column it is named after, so setting one leaves
        ''' the other unchanged.
        ''' </summary>
        Public ReadOnly Property TerFabbImpo_FlagColumn() As DataColumn
            Get
                Return Me.dcTerFabbImpo_Flag
            End Get
        End Property

        Public ReadOnly Property PerdCreditiDedColumn() As DataColumn
            Get
                Return Me.dcPerdCreditiDed
            End Get
        End Property

        Public ReadOnly Property PerdCredDed_FlagColumn() As DataColumn
            Get
                Return Me.dcPerdCredDed_Flag
            End Get
        End Property

        Public ReadOnly Property AltriCompPosDaRedColumn() As DataColumn
            Get
                Return Me.dcAltriCompPosDaRed
            End Get
        End Property

        Public ReadOnly Property AltriCompNegDaRedColumn() As DataColumn
            Get
                Return Me.dcAltriCompNegDaRed
            End Get
        End Property

        Public ReadOnly Property ErogLibDaContabColumn() As DataColumn
            Get
                Return Me.dcErogLibDaContab
            End Get
        End Property

        Public ReadOnly Property ErogLibIndedColumn() As DataColumn
            Get
                Return Me.dcErogLibInded
            End Get
        End Property

        Public ReadOnly Property ErogLibDedColumn() As DataColumn
            Get
                Return Me.dcErogLibDed
            End Get
        End Property

        Public ReadOnly Property IntPass_Ind_FlagColumn() As DataColumn
            Get
                Return Me.dcIntPass_Ind_Flag
            End Get
        End Property

        Public ReadOnly Property EsIniBeniDistruttiColumn() As DataColumn
            Get
                Return Me.dcEsIniBeniDistrutti
            End Get
        End Property

        Public ReadOnly Property BeniDistrAggioColumn() As DataColumn
            Get
                Return Me.dcBeniDistrAggio
            End Get
        End Property

        Public ReadOnly Property MaggiorazioniColumn() As DataColumn
            Get
                Return Me.dcMaggiorazioni
            End Get
        End Property

        Public ReadOnly Property TrasferimentiColumn() As DataColumn
            Get
                Return Me.dcTrasferimenti
            End Get
        End Property

        Public ReadOnly Property MinusvalenzeF23Column() As DataColumn
            Get
                Return Me.dcMinusvalenzeF23
            End Get
        End Property

        Public ReadOnly Property AccTFRFondiColumn() As DataColumn
            Get
                Return Me.dcAccTFRFondi
            End Get
        End Property

        Public ReadOnly Property EsenteIvaColumn() As DataColumn
            Get
                Return Me.dcEsenteIva
            End Get
        End Property

        Public ReadOnly Property VolAffColumn() As DataColumn
            Get
                Return Me.dcVolAff
            End Get
        End Property

        Public ReadOnly Property AltreOpColumn() As DataColumn
            Get
                Return Me.dcAltreOp
            End Get
        End Property

        Public ReadOnly Property IvaColumn() As DataColumn
            Get
                Return Me.dcIva
            End Get
        End Property

        Public ReadOnly Property IvaDiCuiAnniPrecColumn() As DataColumn
            Get
                Return Me.dcIvaDiCuiAnniPrec
            End Get
        End Property

        Public ReadOnly Property IvaDiCuiAnnoCorrColumn() As DataColumn
            Get
                Return Me.dcIvaDiCuiAnnoCorr
            End Get
        End Property

        Public ReadOnly Property IvaIntrattenimentoColumn() As DataColumn
            Get
                Return Me.dcIvaIntrattenimento
            End Get
        End Property

        Public ReadOnly Property AltraIvaColumn() As DataColumn
            Get
                Return Me.dcAltraIva
            End Get
        End Property

        Public ReadOnly Property F32_StudiBColumn() As DataColumn
            Get
                Return Me.dcF32_StudiB
            End Get
        End Property

        Public ReadOnly Property F35_StudiCColumn() As DataColumn
            Get
                Return Me.dcF35_StudiC
            End Get
        End Property

        Public ReadOnly Property SplitPaymentColumn() As DataColumn
            Get
                Return Me.dcSplitPayment
            End Get
        End Property

        Public ReadOnly Property IntCanoniImm_TotColumn() As DataColumn
            Get
                Return Me.dcIntCanoniImm_Tot
            End Get
        End Property

        Public ReadOnly Property IntCanoniMat_TotColumn() As DataColumn
            Get
                Return Me.dcIntCanoniMat_Tot
            End Get
        End Property

        Public ReadOnly Property IntCanoniImm_DedColumn() As DataColumn
            Get
                Return Me.dcIntCanoniImm_Ded
            End Get
        End Property

        Public ReadOnly Property IntCanoniMat_DedColumn() As DataColumn
            Get
                Return Me.dcIntCanoniMat_Ded
            End Get
        End Property

        Public ReadOnly Property TotCompPosNegColumn() As DataColumn
            Get
                Return Me.dcTotCompPosNeg
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc and Sys_Identity also appear by name as the last two arguments of FindByKey,
        ''' but Rows.Find matches values by the position of the PrimaryKey columns, not by these
        ''' names.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        Public ReadOnly Property Sopravv_NoRateizzColumn() As DataColumn
            Get
                Return Me.dcSopravv_NoRateizz
            End Get
        End Property

        ''' <summary>
        ''' Counts every entry in Rows, which includes rows marked Deleted until AcceptChanges runs:
        ''' with three rows of which one was Delete()d, Count is 3, and it becomes 2 only after
        ''' AcceptChanges.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the DataRow at the given position, which is safe because NewRowFromBuilder makes
        ''' every row of this table an _IMP_280Row. An index below 0 or at or above Count throws
        ''' IndexOutOfRangeException, and a Deleted row is still returned, so reading its fields
        ''' then fails.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _IMP_280Row
            Get
                Return CType(Me.Rows(index), _IMP_280Row)
            End Get
        End Property

        ''' <summary>
        ''' DataTable.Clone copies the schema but not the rows, and creates the copy as an instance
        ''' of this same class, which is why the cast to _IMP_280DataTable holds.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _IMP_280DataTable = CType(MyBase.Clone(), _IMP_280DataTable)
            ' InitVars runs on the copy before it is returned, so whatever per-instance setup it
            ' performs is applied to the new table as well as to the original.
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the result is already an _IMP_280Row; it stays
        ''' detached, with no position in Rows, until Add_IMP_280Row is called.
        ''' </summary>
        Public Function New_IMP_280Row() As _IMP_280Row
            Return CType(Me.NewRow(), _IMP_280Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely instead of marking it Deleted,
        ''' so an adapter update that follows sees no change for it to send.
        ''' </summary>
        Public Sub Remove_IMP_280Row(ByVal row As _IMP_280Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Rows.Add throws ArgumentException if the row already belongs to this or another table,
        ''' and ConstraintException if its values clash with a unique or primary key constraint.
        ''' </summary>
        Public Sub Add_IMP_280Row(ByVal row As _IMP_280Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates Rows, so each item is a DataRow that can be cast to _IMP_280Row and Deleted
        ''' rows are included; adding or removing rows while enumerating invalidates the enumerator.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataTable calls this hook for every row it creates, whether through NewRow or during
        ''' loading, which is how every row of this table becomes an _IMP_280Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _IMP_280Row(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which row type to use where it needs the type itself, for example when
        ''' building the arrays that Select returns, so those arrays hold _IMP_280Row objects.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IMP_280Row)
        End Function

        ''' <summary>
        ''' Passes the five values in order to Rows.Find, which compares them against the PrimaryKey
        ''' columns in their declared order. It throws MissingPrimaryKeyException if no key is set,
        ''' and fails if the key does not have exactly five columns. When no row matches, Find
        ''' returns Nothing and the cast passes Nothing through. For example, FindByKey("A", "B",
        ''' "C", "01", 3) returns the row whose key columns hold exactly those five values.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _IMP_280Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _IMP_280Row)
        End Function
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _IMP_280Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The row is created by the table's builder, so Me.Table is already set when the base
        ''' constructor returns. The class's DebuggerStepThrough attribute makes the debugger step
        ''' over these members.
        ''' </summary>
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table as its typed class so the property accessors below can reach
            ' the column objects without casting on each access; the cast holds because only this
            ' table's NewRowFromBuilder calls the constructor.
            dtIMP_280 = CType(Me.Table, _IMP_280DataTable)
        End Sub

        ''' <summary>
        ''' Each string property reads the cell through the row's indexer and passes both the value
        ''' and the column name to GetFieldString. On a Deleted row the indexer throws
        ''' DeletedRowInaccessibleException before the helper is even called.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dtIMP_280.FLAGColumn), dtIMP_280.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The setter also evaluates Me(column) first, passing the current cell value along
                ' with the new Value and the column name to SetField, so a write to a Deleted row
                ' fails at that read as well.
                SetField(Me(dtIMP_280.FLAGColumn), Value, dtIMP_280.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dtIMP_280.DatVarColumn), dtIMP_280.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIMP_280.DatVarColumn), Value, dtIMP_280.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dtIMP_280.OraVarColumn), dtIMP_280.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIMP_280.OraVarColumn), Value, dtIMP_280.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dtIMP_280.FlagEditColumn), dtIMP_280.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIMP_280.FlagEditColumn), Value, dtIMP_280.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiavePadreDic, ChiavePadreCustom and ChiaveCustom carry the values FindByKey takes as
        ''' its first three arguments. Changing them on a row that is already in the table changes
        ''' which arguments find it, and duplicating another row's full key throws
        ''' ConstraintException if those columns form the PrimaryKey.
        ''' </summary>
        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dtIMP_280.ChiavePadreDicColumn), dtIMP_280.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIMP_280.ChiavePadreDicColumn), Value, dtIMP_280.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dtIMP_280.ChiavePadreCustomColumn), dtIMP_280.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIMP_280.ChiavePadreCustomColumn), Value, dtIMP_280.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dtIMP_280.ChiaveCustomColumn), dtIMP_280.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIMP_280.ChiaveCustomColumn), Value, dtIMP_280.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Stored and read as a string like the key fields above; no check of its content is made
        ''' here, so any text SetField accepts is kept.
        ''' </summary>
        Public Property ForzaDati() As String
            Get
                Return GetFieldString(Me(dtIMP_280.ForzaDatiColumn), dtIMP_280.ForzaDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIMP_280.ForzaDatiColumn), Value, dtIMP_280.ForzaDatiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless Long getter always passes False as the third argument to GetFieldlong.
        ''' Callers that need the other behaviour use the overload below that takes bolNegative. The
        ''' setter is shared, because the overload is read-only.
        ''' </summary>
        Public Property Plusv_Rateizz() As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.Plusv_RateizzColumn), dtIMP_280.Plusv_RateizzColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIMP_280.Plusv_RateizzColumn), Value, dtIMP_280.Plusv_RateizzColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same cell and same helper as the parameterless form, but forwards the caller's
        ''' bolNegative instead of False; with bolNegative False it returns the same value as the
        ''' default property.
        ''' </summary>
        Public ReadOnly Property Plusv_Rateizz(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.Plusv_RateizzColumn), dtIMP_280.Plusv_RateizzColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Follows the same pattern as Plusv_Rateizz: a read-write property that fixes bolNegative
        ''' at False, paired with a read-only overload that lets the caller choose the flag.
        ''' </summary>
        Public Property Plusv_NoRateizz() As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.Plusv_NoRateizzColumn), dtIMP_280.Plusv_NoRateizzColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIMP_280.Plusv_NoRateizzColumn), Value, dtIMP_280.Plusv_NoRateizzColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Plusv_NoRateizz(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.Plusv_NoRateizzColumn), dtIMP_280.Plusv_NoRateizzColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Comp95c5 family (Comp95c5_Es, Comp95c5NoSoc_Es, Comp95c5Prof_Es, Comp95c5NoSocCo_Es)
        ''' are four independent columns with identical accessors; writing one never updates the
        ''' others.
        ''' </summary>
        Public Property Comp95c5_Es() As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.Comp95c5_EsColumn), dtIMP_280.Comp95c5_EsColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIMP_280.Comp95c5_EsColumn), Value, dtIMP_280.Comp95c5_EsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Comp95c5_Es(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.Comp95c5_EsColumn), dtIMP_280.Comp95c5_EsColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Comp95c5NoSoc_Es() As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.Comp95c5NoSoc_EsColumn), dtIMP_280.Comp95c5NoSoc_EsColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIMP_280.Comp95c5NoSoc_EsColumn), Value, dtIMP_280.Comp95c5NoSoc_EsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Comp95c5NoSoc_Es(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.Comp95c5NoSoc_EsColumn), dtIMP_280.Comp95c5NoSoc_EsColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' SpeseMan and SpeseMan_Es are separate columns, each with its own default getter and
        ''' bolNegative overload, so code that changes one must set the other explicitly if both are
        ''' expected to agree.
        ''' </summary>
        Public Property SpeseMan() As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.SpeseManColumn), dtIMP_280.SpeseManColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIMP_280.SpeseManColumn), Value, dtIMP_280.SpeseManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeseMan(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.SpeseManColumn), dtIMP_280.SpeseManColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeseMan_Es() As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.SpeseMan_EsColumn), dtIMP_280.SpeseMan_EsColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIMP_280.SpeseMan_EsColumn), Value, dtIMP_280.SpeseMan_EsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeseMan_Es(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.SpeseMan_EsColumn), dtIMP_280.SpeseMan_EsColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Comp95c5Prof_Es() As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.Comp95c5Prof_EsColumn), dtIMP_280.Comp95c5Prof_EsColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIMP_280.Comp95c5Prof_EsColumn), Value, dtIMP_280.Comp95c5Prof_EsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Comp95c5Prof_Es(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.Comp95c5Prof_EsColumn), dtIMP_280.Comp95c5Prof_EsColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Its overload at the next property forwards bolNegative unchanged, like every other Long
        ''' overload in this class.
        ''' </summary>
        Public Property Comp95c5NoSocCo_Es() As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.Comp95c5NoSocCo_EsColumn), dtIMP_280.Comp95c5NoSocCo_EsColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIMP_280.Comp95c5NoSocCo_EsColumn), Value, dtIMP_280.Comp95c5NoSocCo_EsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Comp95c5NoSocCo_Es(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.Comp95c5NoSocCo_EsColumn), dtIMP_280.Comp95c5NoSocCo_EsColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' For this column only the read-write form is exposed, so reads always call GetFieldlong
        ''' with bolNegative False; there is no overload here that passes True.
        ''' </summary>
        Public Property SpeTrasf() As Long
            Get
                Return GetFieldlong(Me(dtIMP_280.SpeTrasfColumn), dtIMP_280.SpeTrasfColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIMP_280.SpeTrasfColumn), Value, dtIMP_280.SpeTrasfColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
