Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System

Partial Public Class ds740_355
    Inherits DataSetBase

    Partial Public Class _740_355DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each accessor returns this table instance's own DataColumn, which can index rows of this
        ''' table. A column taken from another instance, including one made by Clone, cannot be used
        ''' to index these rows and throws ArgumentException.
        ''' </summary>
        Public ReadOnly Property F63_ReddPerd_EncSpPfColumn As DataColumn
            Get
                ' The getter returns the stored field as it is, with no lookup by name and no
                ' check. Before the field is assigned it returns Nothing, and indexing a row with
                ' a Nothing column then throws ArgumentNullException.
                Return dcF63_ReddPerd_EncSpPf
            End Get
        End Property

        Public ReadOnly Property F65_AgevACEColumn As DataColumn
            Get
                ' The result is the table's live column object, not a copy. Setting its
                ' DefaultValue changes what New_740_355Row puts into rows created afterwards.
                ' Setting its AllowDBNull to False throws DataException if any current row holds
                ' DBNull there.
                Return dcF65_AgevACE
            End Get
        End Property

        Public ReadOnly Property F98_ConiugalePFColumn As DataColumn
            Get
                Return dcF98_ConiugalePF
            End Get
        End Property

        Public ReadOnly Property F99_ReddEsteroColumn As DataColumn
            Get
                Return dcF99_ReddEstero
            End Get
        End Property

        Public ReadOnly Property F99_ReddImprPFColumn As DataColumn
            Get
                Return dcF99_ReddImprPF
            End Get
        End Property

        Public ReadOnly Property F100_PerditeComp_c2Column As DataColumn
            Get
                ' Reading a field costs no name lookup. Columns("name") would search by name and
                ' return Nothing for a misspelled name instead of failing at compile time.
                Return dcF100_PerditeComp_c2
            End Get
        End Property

        Public ReadOnly Property F100_PerditeComp_c3Column As DataColumn
            Get
                Return dcF100_PerditeComp_c3
            End Get
        End Property

        Public ReadOnly Property F100_PerditeComp_c4Column As DataColumn
            Get
                Return dcF100_PerditeComp_c4
            End Get
        End Property

        Public ReadOnly Property F101_Reddito_ENC_PFColumn As DataColumn
            Get
                Return dcF101_Reddito_ENC_PF
            End Get
        End Property

        Public ReadOnly Property F102_SituazioneColumn As DataColumn
            Get
                Return dcF102_Situazione
            End Get
        End Property

        Public ReadOnly Property F102_AV_CreFondC2Column As DataColumn
            Get
                Return dcF102_AV_CreFondC2
            End Get
        End Property

        Public ReadOnly Property F102_AV_CreEsteroC2Column As DataColumn
            Get
                Return dcF102_AV_CreEsteroC2
            End Get
        End Property

        Public ReadOnly Property F102_AV_CreAltriC2Column As DataColumn
            Get
                Return dcF102_AV_CreAltriC2
            End Get
        End Property

        Public ReadOnly Property F102_F52c5Column As DataColumn
            Get
                Return dcF102_F52c5
            End Get
        End Property

        Public ReadOnly Property F102_AV_RitC2Column As DataColumn
            Get
                Return dcF102_AV_RitC2
            End Get
        End Property

        Public ReadOnly Property F102_AV_EccTrasC2Column As DataColumn
            Get
                Return dcF102_AV_EccTrasC2
            End Get
        End Property

        Public ReadOnly Property F102_AV_AccTrasC2Column As DataColumn
            Get
                Return dcF102_AV_AccTrasC2
            End Get
        End Property

        Public ReadOnly Property F102_AV_ImpEstereC2Column As DataColumn
            Get
                Return dcF102_AV_ImpEstereC2
            End Get
        End Property

        Public ReadOnly Property F130_Art167Column As DataColumn
            Get
                Return dcF130_Art167
            End Get
        End Property

        Public ReadOnly Property F130_CodIdEstColumn As DataColumn
            Get
                Return dcF130_CodIdEst
            End Get
        End Property

        Public ReadOnly Property F130_CodEstColumn As DataColumn
            Get
                Return dcF130_CodEst
            End Get
        End Property

        Public ReadOnly Property F130_Periodo5Column As DataColumn
            Get
                ' F130_Periodo5 down to F130_Periodo1 are five separate accessors with no indexed
                ' form, so code that walks them must name each one. Their declaration order, from
                ' 5 to 1, implies nothing about the table's column ordinals.
                Return dcF130_Periodo5
            End Get
        End Property

        Public ReadOnly Property F130_Periodo4Column As DataColumn
            Get
                Return dcF130_Periodo4
            End Get
        End Property

        Public ReadOnly Property F130_Periodo3Column As DataColumn
            Get
                Return dcF130_Periodo3
            End Get
        End Property

        Public ReadOnly Property F130_Periodo2Column As DataColumn
            Get
                Return dcF130_Periodo2
            End Get
        End Property

        Public ReadOnly Property F130_Periodo1Column As DataColumn
            Get
                Return dcF130_Periodo1
            End Get
        End Property

        Public ReadOnly Property F130_PerdNettaColumn As DataColumn
            Get
                Return dcF130_PerdNetta
            End Get
        End Property

        Public ReadOnly Property F130_ReddImpColumn As DataColumn
            Get
                Return dcF130_ReddImp
            End Get
        End Property

        Public ReadOnly Property F130_PerdNettaResColumn As DataColumn
            Get
                Return dcF130_PerdNettaRes
            End Get
        End Property

        Public ReadOnly Property F31_VarAumCod67Column As DataColumn
            Get
                ' Each Cod accessor here is followed by a Val accessor with the same number
                ' suffix. The class pairs them only by name, and nothing in it keeps the two
                ' fields of a pair in step on a row.
                Return dcF31_VarAumCod67
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal67Column As DataColumn
            Get
                Return dcF31_VarAumVal67
            End Get
        End Property

        Public ReadOnly Property F31_VarAumCod69Column As DataColumn
            Get
                Return dcF31_VarAumCod69
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal69Column As DataColumn
            Get
                Return dcF31_VarAumVal69
            End Get
        End Property

        Public ReadOnly Property F55_VarDimCod29Column As DataColumn
            Get
                Return dcF55_VarDimCod29
            End Get
        End Property

        Public ReadOnly Property F55_VarDimVal29Column As DataColumn
            Get
                Return dcF55_VarDimVal29
            End Get
        End Property

        Public ReadOnly Property F55_VarDimCod86Column As DataColumn
            Get
                Return dcF55_VarDimCod86
            End Get
        End Property

        Public ReadOnly Property F55_VarDimVal86Column As DataColumn
            Get
                Return dcF55_VarDimVal86
            End Get
        End Property

        Public ReadOnly Property F55_VarDimCod89Column As DataColumn
            Get
                Return dcF55_VarDimCod89
            End Get
        End Property

        Public ReadOnly Property F55_VarDimVal89Column As DataColumn
            Get
                Return dcF55_VarDimVal89
            End Get
        End Property

        Public ReadOnly Property Filler01Column As DataColumn
            Get
                ' Filler accessors get no special handling. The columns they return are ordinary
                ' members of the table's Columns collection, like any other column here.
                Return dcFiller01
            End Get
        End Property

        Public ReadOnly Property Filler02Column As DataColumn
            Get
                Return dcFiller02
            End Get
        End Property

        Public ReadOnly Property F31_VarAumCod70Column As DataColumn
            Get
                Return dcF31_VarAumCod70
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal70Column As DataColumn
            Get
                Return dcF31_VarAumVal70
            End Get
        End Property

        Public ReadOnly Property F31_VarAumCod71Column As DataColumn
            Get
                Return dcF31_VarAumCod71
            End Get
        End Property

        Public ReadOnly Property F31_VarAumVal71Column As DataColumn
            Get
                Return dcF31_VarAumVal71
            End Get
        End Property

        Public ReadOnly Property Filler04Column As DataColumn
            Get
                Return dcFiller04
            End Get
        End Property

        Public ReadOnly Property Filler05Column As DataColumn
            Get
                Return dcFiller05
            End Get
        End Property

        Public ReadOnly Property F55_VarDimCod91Column As DataColumn
            Get
                Return dcF55_VarDimCod91
            End Get
        End Property

        Public ReadOnly Property F55_VarDimVal91Column As DataColumn
            Get
                Return dcF55_VarDimVal91
            End Get
        End Property

        Public ReadOnly Property F55_VarDimCod92Column As DataColumn
            Get
                Return dcF55_VarDimCod92
            End Get
        End Property

        Public ReadOnly Property F55_VarDimVal92Column As DataColumn
            Get
                Return dcF55_VarDimVal92
            End Get
        End Property

        Public ReadOnly Property F55_VarDimCod93Column As DataColumn
            Get
                Return dcF55_VarDimCod93
            End Get
        End Property

        Public ReadOnly Property F55_VarDimVal93Column As DataColumn
            Get
                Return dcF55_VarDimVal93
            End Get
        End Property

        Public ReadOnly Property F55_VarDimCod94Column As DataColumn
            Get
                Return dcF55_VarDimCod94
            End Get
        End Property

        Public ReadOnly Property F55_VarDimVal94Column As DataColumn
            Get
                Return dcF55_VarDimVal94
            End Get
        End Property

        Public ReadOnly Property F99_ReddImpatriatiColumn As DataColumn
            Get
                Return dcF99_ReddImpatriati
            End Get
        End Property

        Public ReadOnly Property F50_AttTrasfTerrStatColumn As DataColumn
            Get
                Return dcF50_AttTrasfTerrStat
            End Get
        End Property

        Public ReadOnly Property F58_ReddPart_c3AColumn As DataColumn
            Get
                ' The c3A, c3B and c3C accessors return three distinct fields. Nothing in this
                ' class combines them, and F58_ReddPartCPB is not computed from them.
                Return dcF58_ReddPart_c3A
            End Get
        End Property

        Public ReadOnly Property F58_ReddPart_c3BColumn As DataColumn
            Get
                Return dcF58_ReddPart_c3B
            End Get
        End Property

        Public ReadOnly Property F58_ReddPart_c3CColumn As DataColumn
            Get
                Return dcF58_ReddPart_c3C
            End Get
        End Property

        Public ReadOnly Property F58_ReddPartCPBColumn As DataColumn
            Get
                Return dcF58_ReddPartCPB
            End Get
        End Property

        Public ReadOnly Property F59_PerdPart_c2AColumn As DataColumn
            Get
                Return dcF59_PerdPart_c2A
            End Get
        End Property

        Public ReadOnly Property F98_ConiugaleReddEffColumn As DataColumn
            Get
                Return dcF98_ConiugaleReddEff
            End Get
        End Property

        Public ReadOnly Property F98_ConiugaleSoglCPBColumn As DataColumn
            Get
                Return dcF98_ConiugaleSoglCPB
            End Get
        End Property

        Public ReadOnly Property F98_ConiugalePerdCPBColumn As DataColumn
            Get
                Return dcF98_ConiugalePerdCPB
            End Get
        End Property

        ''' <summary>
        ''' Sys_ProcessId and Sys_UserNumber are the last two values of the FindByKey lookup.
        ''' Sys_Identity is not part of it.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_ProcessIdColumn As DataColumn
            Get
                ' With Sys_UserNumber this forms the tail of the FindByKey values. For example,
                ' rows keyed ("A","B","C",1,7) and ("A","B","C",2,7) can both be in the table, and
                ' passing 2 as Sys_ProcessId finds the second.
                Return dcSys_ProcessId
            End Get
        End Property

        Public ReadOnly Property Sys_UserNumberColumn As DataColumn
            Get
                Return dcSys_UserNumber
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                ' Rows.Count still counts rows marked Deleted until changes are accepted. Count
                ' and Item can therefore reach a row whose fields throw
                ' DeletedRowInaccessibleException when read.
                Return Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_355Row
            Get
                ' An index outside 0 to Count - 1 throws IndexOutOfRangeException.
                Return CType(Rows(index), _740_355Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            ' The cast depends on the base Clone returning an instance of this same class.
            ' InitVars is run on the copy before it is returned, so nothing reads the copy's
            ' column properties first.
            Dim cln As _740_355DataTable = CType(MyBase.Clone, _740_355DataTable)
            cln.InitVars()
            ' The return type is DataTable to match the override, so callers cast the result back
            ' to _740_355DataTable to reach the typed accessors.
            Return cln
        End Function

        ''' <summary>
        ''' The usual order is New_740_355Row, then filling the key fields, then Add_740_355Row. If
        ''' the table has a primary key, its columns refuse DBNull, so adding a row whose key fields
        ''' are still DBNull throws NoNullAllowedException.
        ''' </summary>
        Public Function New_740_355Row() As _740_355Row

            ' NewRow returns a detached row filled with the column defaults. It is not in Rows,
            ' and FindByKey cannot see it, until Add_740_355Row is called.
            Return CType(NewRow, _740_355Row)

        End Function

        ''' <summary>
        ''' Because the removal is accepted at once, a later RejectChanges on the table cannot bring
        ''' the row back.
        ''' </summary>
        Public Sub Remove_740_355Row(ByVal row As _740_355Row)

            ' Rows.Remove deletes the row and accepts that change at once. The row leaves the
            ' table with no Deleted state, so a later adapter update sends no delete for it.
            ' Calling Delete on the row keeps the Deleted state instead.
            Rows.Remove(row)

        End Sub

        ''' <summary>
        ''' A row from New_740_355Row becomes Added here. Count, Item and FindByKey see it at once,
        ''' and it stays Added until AcceptChanges, so an adapter update would insert it.
        ''' </summary>
        Public Sub Add_740_355Row(ByVal row As _740_355Row)

            ' Rows.Add throws ConstraintException if the row's key or a unique column duplicates
            ' an existing row. It throws ArgumentException if the row already belongs to a table.
            Rows.Add(row)

        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator

            ' The enumerator walks the live Rows collection, so adding or removing rows inside a
            ' For Each over this table throws InvalidOperationException. Items come back as Object
            ' and need a cast to _740_355Row.
            Return Me.Rows.GetEnumerator

        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow

            ' NewRow goes through this hook, so every row this table creates is a _740_355Row.
            ' New_740_355Row, Item and the row constructor's cast all rely on that.
            Return New _740_355Row(builder)

        End Function

        Protected Overrides Function GetRowType() As System.Type

            ' This must name the same class that NewRowFromBuilder creates, so the table's notion
            ' of its row type matches the rows it actually builds.
            Return GetType(_740_355Row)

        End Function

        ''' <summary>
        ''' Find compares string values under the table's CaseSensitive setting. With CaseSensitive
        ''' False, a row stored with ChiavePadre "ab" is also found by passing "AB".
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _740_355Row

            ' Values must come in the same order as the table's primary key columns. Find returns
            ' Nothing when no row matches, throws MissingPrimaryKeyException if the table has no
            ' primary key, and throws ArgumentException if the number of values differs from the
            ' key length.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _740_355Row)

        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()>
    Partial Public Class _740_355Row
        Inherits DataRowBase

        ''' <summary>
        ''' Being Friend, the constructor can be called only inside this assembly. Outside it, rows
        ''' come from the table's New_740_355Row, which reaches this constructor through
        ''' NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)

            ' The base constructor has to run first, because Table has no value until the builder
            ' has been applied. A builder from a table of another type would make the cast below
            ' throw InvalidCastException.
            MyBase.New(rb)
            ' A row's table does not change after construction. The typed table is cast once here,
            ' and every property accessor reuses it instead of casting Table again.
            dt740_355 = CType(Table, _740_355DataTable)

        End Sub

        ''' <summary>
        ''' Reads and writes index the row by the column object. The column name is only passed
        ''' along to the base helpers.
        ''' </summary>
        Public Property FLAG As String
            Get
                ' A DataRow keeps its Table for life, so the cached table stays valid even after
                ' Remove_740_355Row. Reading a removed row still fails, with
                ' RowNotInTableException, because it no longer holds any data.
                Dim c As DataColumn = dt740_355.FLAGColumn
                ' Me(c) is read first, and its value, which may be DBNull.Value, goes to
                ' GetFieldString together with the column name. This getter does no DBNull test of
                ' its own.
                Return MyBase.GetFieldString(Me(c), c.ColumnName)
            End Get
            Set(value As String)
                Dim c As DataColumn = dt740_355.FLAGColumn
                ' Me(c) is evaluated as an argument before SetField runs. On a row marked Deleted,
                ' the setter therefore throws DeletedRowInaccessibleException from that read,
                ' before any write is attempted.
                MyBase.SetField(Of String)(Me(c), value, c.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiavePadre, ChiaveCustom and ChiaveMov are three of the five values FindByKey searches
        ''' by. Changing one on a row already in the table changes which key finds that row.
        ''' </summary>
        Public Property ChiavePadre As String
            Get
                Dim c As DataColumn = dt740_355.ChiavePadreColumn
                Return MyBase.GetFieldString(Me(c), c.ColumnName)
            End Get
            Set(value As String)
                Dim c As DataColumn = dt740_355.ChiavePadreColumn
                ' With a primary key and EnforceConstraints on, a change made outside BeginEdit is
                ' checked at once. Giving this row the same five key values as another row raises
                ' ConstraintException during the change.
                MyBase.SetField(Of String)(Me(c), value, c.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom As String
            Get
                Dim c As DataColumn = dt740_355.ChiaveCustomColumn
                Return MyBase.GetFieldString(Me(c), c.ColumnName)
            End Get
            Set(value As String)
                Dim c As DataColumn = dt740_355.ChiaveCustomColumn
                MyBase.SetField(Of String)(Me(c), value, c.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov As String
            Get
                Dim c As DataColumn = dt740_355.ChiaveMovColumn
                Return MyBase.GetFieldString(Me(c), c.ColumnName)
            End Get
            Set(value As String)
                Dim c As DataColumn = dt740_355.ChiaveMovColumn
                MyBase.SetField(Of String)(Me(c), value, c.ColumnName)
            End Set
        End Property

        Public Property F1Codif As String
            Get
                Dim c As DataColumn = dt740_355.F1CodifColumn
                Return MyBase.GetFieldString(Me(c), c.ColumnName)
            End Get
            Set(value As String)
                Dim c As DataColumn = dt740_355.F1CodifColumn
                MyBase.SetField(Of String)(Me(c), value, c.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The column holds a Short. Assigning an Integer outside -32768 to 32767 throws
        ''' OverflowException in the implicit conversion that Option Strict Off allows.
        ''' </summary>
        Public Property F1_CausaEsclStudi As Short
            Get
                Dim c As DataColumn = dt740_355.F1_CausaEsclStudiColumn
                Return MyBase.GetFieldShort(Me(c), c.ColumnName)
            End Get
            Set(value As Short)
                Dim c As DataColumn = dt740_355.F1_CausaEsclStudiColumn
                ' The generic argument is fixed to Short, so any narrowing of a wider caller value
                ' has already happened, or failed, before SetField is called.
                MyBase.SetField(Of Short)(Me(c), value, c.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Amount columns are exposed twice. This settable property always reads with False as the
        ''' flag to GetFieldlong, and a read-only overload taking bolNegative reads the same column
        ''' with the caller's flag.
        ''' </summary>
        Public Property F2_ImpScritCont As Long
            Get
                Dim c As DataColumn = dt740_355.F2_ImpScritContColumn
                ' A read with no argument picks this parameterless overload. Writing an argument,
                ' as in F2_ImpScritCont(True), picks the read-only overload below.
                Return MyBase.GetFieldlong(Me(c), c.ColumnName, False)
            End Get
            Set(value As Long)
                Dim c As DataColumn = dt740_355.F2_ImpScritContColumn
                ' This is the only setter for the amount. The Boolean overload cannot be assigned,
                ' so row.F2_ImpScritCont(True) = 5 does not compile.
                MyBase.SetField(Of Long)(Me(c), value, c.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same column as the settable F2_ImpScritCont. Only the flag handed to GetFieldlong
        ''' differs, and this overload has no setter.
        ''' </summary>
        Public ReadOnly Property F2_ImpScritCont(bolNegative As Boolean) As Long
            Get
                Dim c As DataColumn = dt740_355.F2_ImpScritContColumn
                ' Both overloads read the same column through the same helper. For any row,
                ' F2_ImpScritCont(False) returns exactly what the parameterless F2_ImpScritCont
                ' returns.
                Return MyBase.GetFieldlong(Me(c), c.ColumnName, bolNegative)
            End Get

        End Property

        Public Property F4_UtileEserc As Long
            Get
                Dim c As DataColumn = dt740_355.F4_UtileEsercColumn
                Return MyBase.GetFieldlong(Me(c), c.ColumnName, False)
            End Get
            Set(value As Long)
                Dim c As DataColumn = dt740_355.F4_UtileEsercColumn
                MyBase.SetField(Of Long)(Me(c), value, c.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F4_UtileEserc(bolNegative As Boolean) As Long
            Get
                Dim c As DataColumn = dt740_355.F4_UtileEsercColumn
                Return MyBase.GetFieldlong(Me(c), c.ColumnName, bolNegative)
            End Get

        End Property

        Public Property F5_PerditaEserc As Long
            Get
                Dim c As DataColumn = dt740_355.F5_PerditaEsercColumn
                ' F4_UtileEserc and F5_PerditaEserc are separate columns with no rule between them
                ' in this class. Writing one leaves the other as it was, so both may hold nonzero
                ' values at once.
                Return MyBase.GetFieldlong(Me(c), c.ColumnName, False)
            End Get
            Set(value As Long)
                Dim c As DataColumn = dt740_355.F5_PerditaEsercColumn
                MyBase.SetField(Of Long)(Me(c), value, c.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F5_PerditaEserc(bolNegative As Boolean) As Long
            Get
                Dim c As DataColumn = dt740_355.F5_PerditaEsercColumn
                Return MyBase.GetFieldlong(Me(c), c.ColumnName, bolNegative)
            End Get

        End Property

        Public Property F6_CompPos_AmmortUni As Long
            Get
                Dim c As DataColumn = dt740_355.F6_CompPos_AmmortUniColumn
                ' Reading an F6 amount works on a row that has been created but not yet added,
                ' because NewRow already filled the column defaults that Me(c) returns. Once the
                ' row is removed, the same read fails.
                Return MyBase.GetFieldlong(Me(c), c.ColumnName, False)
            End Get
            Set(value As Long)
                Dim c As DataColumn = dt740_355.F6_CompPos_AmmortUniColumn
                MyBase.SetField(Of Long)(Me(c), value, c.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F6_CompPos_AmmortUni(bolNegative As Boolean) As Long
            Get
                Dim c As DataColumn = dt740_355.F6_CompPos_AmmortUniColumn
                Return MyBase.GetFieldlong(Me(c), c.ColumnName, bolNegative)
            End Get

        End Property

        Public Property F6_CompPos_RettifUni As Long
            Get
                Dim c As DataColumn = dt740_355.F6_CompPos_RettifUniColumn
                Return MyBase.GetFieldlong(Me(c), c.ColumnName, False)
            End Get
            Set(value As Long)
                Dim c As DataColumn = dt740_355.F6_CompPos_RettifUniColumn
                MyBase.SetField(Of Long)(Me(c), value, c.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F6_CompPos_RettifUni(bolNegative As Boolean) As Long
            Get
                Dim c As DataColumn = dt740_355.F6_CompPos_RettifUniColumn
                Return MyBase.GetFieldlong(Me(c), c.ColumnName, bolNegative)
            End Get

        End Property

        Public Property F6_CompPos_AccantUni As Long
            Get
                Dim c As DataColumn = dt740_355.F6_CompPos_AccantUniColumn
                Return MyBase.GetFieldlong(Me(c), c.ColumnName, False)
            End Get
            Set(value As Long)
                Dim c As DataColumn = dt740_355.F6_CompPos_AccantUniColumn
                MyBase.SetField(Of Long)(Me(c), value, c.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F6_CompPos_AccantUni(bolNegative As Boolean) As Long
            Get
                Dim c As DataColumn = dt740_355.F6_CompPos_AccantUniColumn
                Return MyBase.GetFieldlong(Me(c), c.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' F6_CompPos_TotUnico is a column of its own. Nothing in this class derives it from the
        ''' AmmortUni, RettifUni and AccantUni fields, and writing it does not split a value back
        ''' into them, so it holds whatever was last written.
        ''' </summary>
        Public Property F6_CompPos_TotUnico As Long
            Get
                Dim c As DataColumn = dt740_355.F6_CompPos_TotUnicoColumn
                Return MyBase.GetFieldlong(Me(c), c.ColumnName, False)
            End Get
            Set(value As Long)
                Dim c As DataColumn = dt740_355.F6_CompPos_TotUnicoColumn
                MyBase.SetField(Of Long)(Me(c), value, c.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F6_CompPos_TotUnico(bolNegative As Boolean) As Long
            Get
                Dim c As DataColumn = dt740_355.F6_CompPos_TotUnicoColumn
                Return MyBase.GetFieldlong(Me(c), c.ColumnName, bolNegative)
            End Get

        End Property

        Public Property F7_BarArt As String
            Get
                Dim c As DataColumn = dt740_355.F7_BarArtColumn
                ' String fields such as this one have a single read-write accessor. Only the Long
                ' amounts get the extra read-only overload with a Boolean argument.
                Return MyBase.GetFieldString(Me(c), c.ColumnName)
            End Get
            Set(value As String)
                Dim c As DataColumn = dt740_355.F7_BarArtColumn
                MyBase.SetField(Of String)(Me(c), value, c.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' F7_PlusvAut_c1 and F7_PlusvAut are separate columns, and writing one leaves the other
        ''' unchanged.
        ''' </summary>
        Public Property F7_PlusvAut_c1 As Long
            Get
                Dim c As DataColumn = dt740_355.F7_PlusvAut_c1Column
                Return MyBase.GetFieldlong(Me(c), c.ColumnName, False)
            End Get
            Set(value As Long)
                Dim c As DataColumn = dt740_355.F7_PlusvAut_c1Column
                MyBase.SetField(Of Long)(Me(c), value, c.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F7_PlusvAut_c1(bolNegative As Boolean) As Long
            Get
                Dim c As DataColumn = dt740_355.F7_PlusvAut_c1Column
                ' The flag is not stored on the row. Each read passes its own bolNegative to
                ' GetFieldlong, so two reads with different flags can return different results for
                ' the same stored value.
                Return MyBase.GetFieldlong(Me(c), c.ColumnName, bolNegative)
            End Get

        End Property

        Public Property F7_PlusvAut As Long
            Get
                Dim c As DataColumn = dt740_355.F7_PlusvAutColumn
                Return MyBase.GetFieldlong(Me(c), c.ColumnName, False)
            End Get
            Set(value As Long)
                Dim c As DataColumn = dt740_355.F7_PlusvAutColumn
                MyBase.SetField(Of Long)(Me(c), value, c.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F7_PlusvAut(bolNegative As Boolean) As Long
            Get
                Dim c As DataColumn = dt740_355.F7_PlusvAutColumn
                Return MyBase.GetFieldlong(Me(c), c.ColumnName, bolNegative)
            End Get

        End Property

        Public Property F8_ContrAut As Long
            Get
                Dim c As DataColumn = dt740_355.F8_ContrAutColumn
                ' With Option Strict Off, F8_ContrAut(1) compiles and selects the Boolean
                ' overload. The 1 is converted to True, because any nonzero number converts to
                ' True.
                Return MyBase.GetFieldlong(Me(c), c.ColumnName, False)
            End Get
            Set(value As Long)
                Dim c As DataColumn = dt740_355.F8_ContrAutColumn
                ' The setter takes a Long. With Option Strict Off, assigning a Double such as 2.5
                ' is rounded to 2 by the implicit conversion, which rounds halves to even, before
                ' SetField sees it.
                MyBase.SetField(Of Long)(Me(c), value, c.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F8_ContrAut(bolNegative As Boolean) As Long
            Get
                Dim c As DataColumn = dt740_355.F8_ContrAutColumn
                Return MyBase.GetFieldlong(Me(c), c.ColumnName, bolNegative)
            End Get

        End Property

    End Class

End Class
