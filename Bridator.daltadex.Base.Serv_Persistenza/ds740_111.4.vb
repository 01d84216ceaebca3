' Provides a strongly typed table and row pair inside a typed DataSet, so that callers read and
' write this table's data through named properties instead of raw column lookups. The table class
' exposes its columns as read-only properties. It also offers row count, indexing, cloning, row
' creation, add and remove, enumeration, and lookup by a four-part key. Because the table
' overrides NewRowFromBuilder, every row the table creates is a _740_111Row, and that row keeps a
' reference to its table. Each row property uses that reference to locate its column, then reads
' through a GetField helper of the matching type and writes through SetField, passing the column
' name. Each numeric column gets two properties: a read-write one that passes False as the last
' helper argument, and a read-only overload that passes the caller's bolNegative instead.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_111
    Inherits DataSetBase

    Partial Public Class _740_111DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each ...Column property below returns the DataColumn held in the matching dc field, so
        ''' callers can index rows or build expressions without repeating column names as strings.
        ''' </summary>
        Public ReadOnly Property N6_AccVersColumn() As DataColumn
            Get
                Return dcN6_AccVers
            End Get
        End Property
        Public ReadOnly Property N6_QuoImp_IresColumn() As DataColumn
            Get
                Return dcN6_QuoImp_Ires
            End Get
        End Property
        Public ReadOnly Property N6_QuoMinColumn() As DataColumn
            Get
                Return dcN6_QuoMin
            End Get
        End Property
        Public ReadOnly Property N6_QuoMin_IresColumn() As DataColumn
            Get
                Return dcN6_QuoMin_Ires
            End Get
        End Property
        Public ReadOnly Property N6_DiCuiNoUtiColumn() As DataColumn
            Get
                Return dcN6_DiCuiNoUti
            End Get
        End Property
        Public ReadOnly Property N6_ACEColumn() As DataColumn
            Get
                Return dcN6_ACE
            End Get
        End Property
        Public ReadOnly Property N6_ImpContrEstColumn() As DataColumn
            Get
                Return dcN6_ImpContrEst
            End Get
        End Property
        Public ReadOnly Property PerPartColumn() As DataColumn
            Get
                Return dcPerPart
            End Get
        End Property
        ''' <summary>
        ''' Both ACE and N6_ACE have their own column, so a column name carrying an N-prefix is a
        ''' separate column and not an alias of the unprefixed one.
        ''' </summary>
        Public ReadOnly Property ACEColumn() As DataColumn
            Get
                Return dcACE
            End Get
        End Property
        Public ReadOnly Property ReddEseZFUColumn() As DataColumn
            Get
                Return dcReddEseZFU
            End Get
        End Property
        Public ReadOnly Property ReddAgeZESColumn() As DataColumn
            Get
                Return dcReddAgeZES
            End Get
        End Property
        ''' <summary>
        ''' The ReddAgeZES columns come as a base column, a Tot column and N1 to N6 columns, each
        ''' exposed separately; the CredACEInn and RecAgeZES groups below follow the same shape.
        ''' </summary>
        Public ReadOnly Property TotReddAgeZESColumn() As DataColumn
            Get
                Return dcTotReddAgeZES
            End Get
        End Property
        Public ReadOnly Property N1_ReddAgeZESColumn() As DataColumn
            Get
                Return dcN1_ReddAgeZES
            End Get
        End Property
        Public ReadOnly Property N2_ReddAgeZESColumn() As DataColumn
            Get
                Return dcN2_ReddAgeZES
            End Get
        End Property
        Public ReadOnly Property N3_ReddAgeZESColumn() As DataColumn
            Get
                Return dcN3_ReddAgeZES
            End Get
        End Property
        Public ReadOnly Property N4_ReddAgeZESColumn() As DataColumn
            Get
                Return dcN4_ReddAgeZES
            End Get
        End Property
        Public ReadOnly Property N5_ReddAgeZESColumn() As DataColumn
            Get
                Return dcN5_ReddAgeZES
            End Get
        End Property
        Public ReadOnly Property N6_ReddAgeZESColumn() As DataColumn
            Get
                Return dcN6_ReddAgeZES
            End Get
        End Property
        Public ReadOnly Property CredACEInnColumn() As DataColumn
            Get
                Return dcCredACEInn
            End Get
        End Property
        ''' <summary>
        ''' Total and numbered CredACEInn columns, laid out like the ReddAgeZES group above.
        ''' </summary>
        Public ReadOnly Property TotCredACEInnColumn() As DataColumn
            Get
                Return dcTotCredACEInn
            End Get
        End Property
        Public ReadOnly Property N1_CredACEInnColumn() As DataColumn
            Get
                Return dcN1_CredACEInn
            End Get
        End Property
        Public ReadOnly Property N2_CredACEInnColumn() As DataColumn
            Get
                Return dcN2_CredACEInn
            End Get
        End Property
        Public ReadOnly Property N3_CredACEInnColumn() As DataColumn
            Get
                Return dcN3_CredACEInn
            End Get
        End Property
        Public ReadOnly Property N4_CredACEInnColumn() As DataColumn
            Get
                Return dcN4_CredACEInn
            End Get
        End Property
        Public ReadOnly Property N5_CredACEInnColumn() As DataColumn
            Get
                Return dcN5_CredACEInn
            End Get
        End Property
        Public ReadOnly Property N6_CredACEInnColumn() As DataColumn
            Get
                Return dcN6_CredACEInn
            End Get
        End Property
        Public ReadOnly Property RecAgeZESColumn() As DataColumn
            Get
                Return dcRecAgeZES
            End Get
        End Property
        ''' <summary>
        ''' Total and numbered RecAgeZES columns, laid out like the groups above.
        ''' </summary>
        Public ReadOnly Property TotRecAgeZESColumn() As DataColumn
            Get
                Return dcTotRecAgeZES
            End Get
        End Property
        Public ReadOnly Property N1_RecAgeZESColumn() As DataColumn
            Get
                Return dcN1_RecAgeZES
            End Get
        End Property
        Public ReadOnly Property N2_RecAgeZESColumn() As DataColumn
            Get
                Return dcN2_RecAgeZES
            End Get
        End Property
        Public ReadOnly Property N3_RecAgeZESColumn() As DataColumn
            Get
                Return dcN3_RecAgeZES
            End Get
        End Property
        Public ReadOnly Property N4_RecAgeZESColumn() As DataColumn
            Get
                Return dcN4_RecAgeZES
            End Get
        End Property
        Public ReadOnly Property N5_RecAgeZESColumn() As DataColumn
            Get
                Return dcN5_RecAgeZES
            End Get
        End Property
        Public ReadOnly Property N6_RecAgeZESColumn() As DataColumn
            Get
                Return dcN6_RecAgeZES
            End Get
        End Property
        ''' <summary>
        ''' Sys_NumArc is also the fourth value of the key passed to Rows.Find in FindByKey.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Mirrors Rows.Count, so rows marked Deleted but not yet accepted are still counted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the given position to the typed row; an index outside 0 to Count-1
        ''' throws from the underlying row collection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_111Row
            Get
                Return CType(Me.Rows(index), _740_111Row)
            End Get
        End Property

        ''' <summary>
        ''' The cast relies on the base clone producing an instance of this same class, which copies
        ''' the schema but no rows; InitVars then runs on the copy so its own per-table setup is
        ''' done before it is returned.
        ''' </summary>
        Public Overloads Overrides Function Clone() As DataTable
            Dim cln As _740_111DataTable = CType(MyBase.Clone, _740_111DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow builds the row through NewRowFromBuilder below, which is why the cast always
        ''' succeeds; the row is detached and filled with column defaults until Add_740_111Row puts
        ''' it in the table.
        ''' </summary>
        Public Function New_740_111Row() As _740_111Row
            Return CType(Me.NewRow, _740_111Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection outright, unlike Delete, so no pending
        ''' deletion is left for a later update to send.
        ''' </summary>
        Public Sub Remove_740_111Row(ByVal row As _740_111Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the table's constraints, so a row whose key duplicates an existing row's
        ''' primary key, or a row already in a table, raises an exception instead of being added.
        ''' </summary>
        Public Sub Add_740_111Row(ByVal row As _740_111Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Shadows the base enumeration so For Each over the table walks Rows directly; items come
        ''' back typed as Object and can be cast to _740_111Row.
        ''' </summary>
        Public Shadows Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Called by the base NewRow, so every row this table creates is the typed row and its
        ''' constructor caches this table.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_111Row(builder)
        End Function

        ''' <summary>
        ''' Tells the base DataTable which row class this table holds.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_111Row)
        End Function

        ''' <summary>
        ''' Rows.Find matches the values against the table's primary key in order, so the primary
        ''' key must be exactly these four columns in this order. It returns Nothing when no row
        ''' matches; a table without a primary key, or with a different number of key columns, makes
        ''' Find throw.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_111Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc}), _740_111Row)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _740_111Row
        Inherits DataRowBase

        ''' <summary>
        ''' Only the table's NewRowFromBuilder calls this; it caches the owning table once so every
        ''' property can reach its column objects without casting Me.Table each time.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_111 = CType(Me.Table, _740_111DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' Me(column) reads the current version of the field, and GetFieldString also
                ' receives the column name.
                Return GetFieldString(Me(Me.dt740_111.FLAGColumn), Me.dt740_111.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Writes go through SetField with the current field value, the new value and the
                ' column name, rather than assigning Me(column) directly.
                SetField(Me(Me.dt740_111.FLAGColumn), value, Me.dt740_111.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(Me.dt740_111.DatVarColumn), Me.dt740_111.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_111.DatVarColumn), value, Me.dt740_111.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(Me.dt740_111.OraVarColumn), Me.dt740_111.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_111.OraVarColumn), value, Me.dt740_111.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(Me.dt740_111.FlagEditColumn), Me.dt740_111.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_111.FlagEditColumn), value, Me.dt740_111.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiavePadreDic, ChiavePadreCustom and ChiaveCustom are the first three parts of the key
        ''' that FindByKey searches on.
        ''' </summary>
        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(Me.dt740_111.ChiavePadreDicColumn), Me.dt740_111.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_111.ChiavePadreDicColumn), value, Me.dt740_111.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(Me.dt740_111.ChiavePadreCustomColumn), Me.dt740_111.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_111.ChiavePadreCustomColumn), value, Me.dt740_111.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(Me.dt740_111.ChiaveCustomColumn), Me.dt740_111.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_111.ChiaveCustomColumn), value, Me.dt740_111.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read through GetFieldShort, the Short counterpart of the string and Long helpers used
        ''' elsewhere in this row.
        ''' </summary>
        Public Property Calc_If() As Short
            Get
                Return GetFieldShort(Me(Me.dt740_111.Calc_IfColumn), Me.dt740_111.Calc_IfColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The check is a substring test on the value's text, which for a Short lets
                ' through exactly 0 and 1. For example 1 gives "1", found in "0|1"; 2 gives "2"
                ' and 10 gives "10", neither found; -1 gives "-1", also not found.
                If Not "0|1".Contains(value.ToString()) Then
                    ' A rejected value only shows a modal message naming the value and the column;
                    ' no exception is thrown and the stored value is left unchanged, so callers
                    ' cannot tell from the setter that the write was skipped.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_If della tabella 740_111", _
                                         value.ToString))
                Else
                    ' Only 0 or 1 reach SetField.
                    SetField(Me(Me.dt740_111.Calc_IfColumn), value, Me.dt740_111.Calc_IfColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property CodifNew() As String
            Get
                Return GetFieldString(Me(Me.dt740_111.CodifNewColumn), Me.dt740_111.CodifNewColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt740_111.CodifNewColumn), value, Me.dt740_111.CodifNewColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads through GetFieldlong with False as the last argument; the overload below lets
        ''' callers pass that flag themselves.
        ''' </summary>
        Public Property RedImp() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.RedImpColumn), Me.dt740_111.RedImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_111.RedImpColumn), value, Me.dt740_111.RedImpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A read-only overload taking bolNegative, which is passed through unchanged to
        ''' GetFieldlong; the parameterless property is the same read with False.
        ''' </summary>
        Public ReadOnly Property RedImp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.RedImpColumn), Me.dt740_111.RedImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pair as RedImp: a read-write property passing False, plus a read-only overload
        ''' passing the caller's flag.
        ''' </summary>
        Public Property Ritenute() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.RitenuteColumn), Me.dt740_111.RitenuteColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_111.RitenuteColumn), value, Me.dt740_111.RitenuteColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ritenute(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.RitenuteColumn), Me.dt740_111.RitenuteColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CredDiv follows the same read-write and flagged read-only pattern.
        ''' </summary>
        Public Property CredDiv() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.CredDivColumn), Me.dt740_111.CredDivColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_111.CredDivColumn), value, Me.dt740_111.CredDivColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CredDiv(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.CredDivColumn), Me.dt740_111.CredDivColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CreLim follows the same pattern; only the read-write form can be assigned, because the
        ''' flagged overload has no setter.
        ''' </summary>
        Public Property CreLim() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.CreLimColumn), Me.dt740_111.CreLimColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_111.CreLimColumn), value, Me.dt740_111.CreLimColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreLim(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.CreLimColumn), Me.dt740_111.CreLimColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' EccImp follows the same pattern.
        ''' </summary>
        Public Property EccImp() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.EccImpColumn), Me.dt740_111.EccImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_111.EccImpColumn), value, Me.dt740_111.EccImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccImp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.EccImpColumn), Me.dt740_111.EccImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The row-level AccVers reads its own column, separate from the N6_AccVers column exposed
        ''' by the table.
        ''' </summary>
        Public Property AccVers() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.AccVersColumn), Me.dt740_111.AccVersColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_111.AccVersColumn), value, Me.dt740_111.AccVersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AccVers(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.AccVersColumn), Me.dt740_111.AccVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ImpContrEst reads its own column, separate from the N6_ImpContrEst column exposed by the
        ''' table.
        ''' </summary>
        Public Property ImpContrEst() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.ImpContrEstColumn), Me.dt740_111.ImpContrEstColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_111.ImpContrEstColumn), value, Me.dt740_111.ImpContrEstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpContrEst(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.ImpContrEstColumn), Me.dt740_111.ImpContrEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RedImp_Ires and RedMin_Ires are separate columns from RedImp and RedMin, each with the
        ''' same paired accessors.
        ''' </summary>
        Public Property RedImp_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.RedImp_IresColumn), Me.dt740_111.RedImp_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_111.RedImp_IresColumn), value, Me.dt740_111.RedImp_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedImp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.RedImp_IresColumn), Me.dt740_111.RedImp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RedMin follows the same pair of accessors as RedImp.
        ''' </summary>
        Public Property RedMin() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.RedMinColumn), Me.dt740_111.RedMinColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_111.RedMinColumn), value, Me.dt740_111.RedMinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedMin(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.RedMinColumn), Me.dt740_111.RedMinColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RedMin_Ires follows the same pair of accessors.
        ''' </summary>
        Public Property RedMin_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.RedMin_IresColumn), Me.dt740_111.RedMin_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_111.RedMin_IresColumn), value, Me.dt740_111.RedMin_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedMin_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.RedMin_IresColumn), Me.dt740_111.RedMin_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PercTit holds a Decimal rather than a Long, so both forms read through GetFieldDec, with
        ''' the same False or caller-supplied flag.
        ''' </summary>
        Public Property PercTit() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_111.PercTitColumn), Me.dt740_111.PercTitColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt740_111.PercTitColumn), value, Me.dt740_111.PercTitColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read-only form of PercTit; the bolNegative argument is passed straight through
        ''' to GetFieldDec.
        ''' </summary>
        Public ReadOnly Property PercTit(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_111.PercTitColumn), Me.dt740_111.PercTitColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotQuoImp follows the Long pattern again, with False or the caller's flag passed to
        ''' GetFieldlong.
        ''' </summary>
        Public Property TotQuoImp() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.TotQuoImpColumn), Me.dt740_111.TotQuoImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt740_111.TotQuoImpColumn), value, Me.dt740_111.TotQuoImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotQuoImp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.TotQuoImpColumn), Me.dt740_111.TotQuoImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotReddEseZFU has only the read-write form, so there is no overload here that lets
        ''' callers pass the bolNegative flag.
        ''' </summary>
        Public Property TotReddEseZFU() As Long
            Get
                Return GetFieldlong(Me(Me.dt740_111.TotReddEseZFUColumn), Me.dt740_111.TotReddEseZFUColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writes the Long through SetField with the column name, the same as the other
                ' numeric setters.
                SetField(Me(Me.dt740_111.TotReddEseZFUColumn), value, Me.dt740_111.TotReddEseZFUColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
