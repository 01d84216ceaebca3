' Defines a typed ADO.NET DataSet holding a single table named "740_047", whose rows carry short
' string flags and keys, a Short selector, many Decimal amounts and two Integer system columns.
' The outer class builds that table, or rebuilds it from a serialized schema, and caches it in
' dt740_047. The nested table class declares the columns and a four-column primary key and exposes
' each column. The nested row class reads and writes every field through helper methods of its
' base row class. Whenever tables are replaced (deserialization, Clone), InitVars must run
' afterwards so the cached table and column fields point at the live objects.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Xml
Imports System.IO
Imports System.Collections

''' <summary>
''' Typed container for the "740_047" table. Callers reach the table through the _740_047 property
''' or GetTabellaByType rather than by name.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> Public Class ds740_047
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the typed table. It is set by InitClass or InitVars and is Nothing when
    ''' a deserialized schema lacked the table.
    ''' </summary>
    Private dt740_047 As _740_047DataTable

    ''' <summary>
    ''' Builds the schema from code: the dataset name, constraint enforcement and one empty typed
    ''' table with all its columns.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Serialization constructor. It rebuilds the tables from the "XmlSchema" entry when one is
    ''' present and falls back to InitClass otherwise; the row data is read last, once the tables
    ''' exist.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        Dim strSchema As String
        strSchema = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        ' A missing schema entry yields Nothing, so the schema is then built from code instead.
        If Not (strSchema Is Nothing) Then
            ' A scratch DataSet parses the schema text so its table definitions can be merged into
            ' this instance.
            Dim ds As New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
            ' If the schema has no "740_047" table, no typed table is added, and dt740_047 stays
            ' Nothing after InitVars.
            If Not (ds.Tables("740_047") Is Nothing) Then
                ' The typed table is added before Merge so that Merge, which matches tables by
                ' name, fills this typed table rather than adding a plain DataTable. It comes from
                ' the DataTable-based constructor, which creates no columns of its own.
                Me.Tables.Add(New _740_047DataTable(ds.Tables("740_047")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets Merge copy the columns and constraints from the parsed
            ' schema into the still-empty typed table. Passing False for preserveChanges means
            ' incoming values are not kept behind existing ones.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Rebinds dt740_047 and the table's column fields now that the merged columns exist;
            ' without this the column fields would be Nothing.
            InitVars()
        Else
            InitClass()
        End If
        ' Loads the serialized row data into the tables set up above, so it must stay the last
        ' step.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Re-reads the cached references from the Tables collection by name. CType yields Nothing when
    ''' the table is absent, and the guard then skips the column rebinding.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt740_047 = CType(Me.Tables("740_047"), _740_047DataTable)
        If Not (Me.dt740_047 Is Nothing) Then
            Me.dt740_047.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Used only when no schema is supplied. It creates the typed table through its parameterless
    ''' constructor, which also declares the columns and the key.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_047"
        ' With enforcement on, the table's unique key is checked on every add or key change, and a
        ' duplicate raises ConstraintException.
        Me.EnforceConstraints = True
        Me.dt740_047 = New _740_047DataTable()
        Me.Tables.Add(dt740_047)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection out of property-based serialization; the table
    ''' layout travels in the "XmlSchema" entry read by the serialization constructor.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as ShouldSerializeTables, for the Relations collection; no relations are defined here.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans the tables for one whose runtime type is exactly objtype; subclasses do not match. It
    ''' returns Nothing when none matches. The return value is converted to DataTableBase at run
    ''' time, so objtype should name a DataTableBase type.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Me.Tables
            If System.Object.Equals(dt.GetType(), objtype) Then
                Return dt
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _740_047() As _740_047DataTable
        Get
            Return Me.dt740_047
        End Get
    End Property

    ''' <summary>
    ''' MyBase.Clone copies the structure into a new ds740_047. InitVars is then needed so the
    ''' clone's dt740_047 refers to the clone's own table and not to a stale or unset reference.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_047 = CType(MyBase.Clone, ds740_047)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table for "740_047". It declares the columns, a composite primary key, typed row
    ''' creation, enumeration and key lookup.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _740_047DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Column fields, one per column. InitClass creates them; InitVars re-reads them by name
        ''' after cloning or deserialization.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalcolo As DataColumn
        Private dcCompEse As DataColumn
        Private dcCompRit As DataColumn
        Private dcImpon As DataColumn
        Private dcRitOp As DataColumn
        Private dcRitTitImp As DataColumn
        Private dcRitTitAcc As DataColumn
        Private dcAddComp As DataColumn
        Private dcAddComComp As DataColumn
        Private dcForzaQuadro As DataColumn
        Private dcCausaleCUCori As DataColumn
        Private dcTotCompCori As DataColumn
        Private dcTotCompBisCori As DataColumn
        Private dcTotCompCampioneCori As DataColumn
        Private dcTotCompensi As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Constructor used by InitClass of the dataset. It creates the columns at once, then sets
        ''' the base-table properties that both constructors share.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_047")
            InitClass()
            ' These base-table settings are repeated in the DataTable-based constructor, so both
            ' paths end with the same values.
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Constructor used during deserialization. Only the name is taken from the given table,
        ''' and no columns are created here: they arrive through the dataset's Merge, after which
        ''' InitVars must be called.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Binds each field to the column of the same name. A column missing from the table leaves
        ''' its field Nothing, and the matching accessor and row property then fail when used.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcCalcolo = Me.Columns("Calcolo")
            dcCompEse = Me.Columns("CompEse")
            dcCompRit = Me.Columns("CompRit")
            dcImpon = Me.Columns("Impon")
            dcRitOp = Me.Columns("RitOp")
            dcRitTitImp = Me.Columns("RitTitImp")
            dcRitTitAcc = Me.Columns("RitTitAcc")
            dcAddComp = Me.Columns("AddComp")
            dcAddComComp = Me.Columns("AddComComp")
            dcForzaQuadro = Me.Columns("ForzaQuadro")
            dcCausaleCUCori = Me.Columns("CausaleCUCori")
            dcTotCompCori = Me.Columns("TotCompCori")
            dcTotCompBisCori = Me.Columns("TotCompBisCori")
            dcTotCompCampioneCori = Me.Columns("TotCompCampioneCori")
            dcTotCompensi = Me.Columns("TotCompensi")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Declares the columns in ordinal order and then the key constraint. Each string column
        ''' gets a MaxLength, so a longer value raises ArgumentException when stored in the cell.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property is a tag stored with the column; nothing in this file
            ' reads it.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)
            ' Int16 column. The row's Calcolo setter only stores 0 or 1.
            dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalcolo)
            dcCompEse = New DataColumn("CompEse", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCompEse)
            dcCompRit = New DataColumn("CompRit", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCompRit)
            dcImpon = New DataColumn("Impon", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpon)
            dcRitOp = New DataColumn("RitOp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRitOp)
            dcRitTitImp = New DataColumn("RitTitImp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRitTitImp)
            dcRitTitAcc = New DataColumn("RitTitAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRitTitAcc)
            dcAddComp = New DataColumn("AddComp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAddComp)
            dcAddComComp = New DataColumn("AddComComp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAddComComp)
            dcForzaQuadro = New DataColumn("ForzaQuadro", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcForzaQuadro.MaxLength = 1
            Me.Columns.Add(dcForzaQuadro)
            ' CausaleCUCori is stored as Decimal even though the three neighbouring key-like
            ' columns are strings.
            dcCausaleCUCori = New DataColumn("CausaleCUCori", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCausaleCUCori)
            dcTotCompCori = New DataColumn("TotCompCori", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotCompCori)
            dcTotCompBisCori = New DataColumn("TotCompBisCori", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotCompBisCori)
            dcTotCompCampioneCori = New DataColumn("TotCompCampioneCori", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotCompCampioneCori)
            dcTotCompensi = New DataColumn("TotCompensi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotCompensi)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)
            ' Sys_Identity numbers new rows itself: with seed 1 and step 1, the first row added
            ' gets 1, the next 2, and so on, unless a value is assigned explicitly.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            ' Sys_NumDic has no default and rejects DBNull, so it must be set before the row is
            ' added; otherwise Rows.Add throws NoNullAllowedException.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)

            ' The last argument, True, makes these four columns the table's PrimaryKey, which
            ' FindByKey depends on. Two rows may not share the same values in all four; for
            ' example, keys "0001","A01","B01","001" and "0001","A01","B01","002" can coexist.
            ' Sys_NumArc is in the key but carries no "PK" extended property.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_047", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc}, True))

        End Sub

        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property

        Public ReadOnly Property CompEseColumn() As DataColumn
            Get
                Return dcCompEse
            End Get
        End Property

        Public ReadOnly Property CompRitColumn() As DataColumn
            Get
                Return dcCompRit
            End Get
        End Property

        Public ReadOnly Property ImponColumn() As DataColumn
            Get
                Return dcImpon
            End Get
        End Property

        Public ReadOnly Property RitOpColumn() As DataColumn
            Get
                Return dcRitOp
            End Get
        End Property

        Public ReadOnly Property RitTitImpColumn() As DataColumn
            Get
                Return dcRitTitImp
            End Get
        End Property

        Public ReadOnly Property RitTitAccColumn() As DataColumn
            Get
                Return dcRitTitAcc
            End Get
        End Property

        Public ReadOnly Property AddCompColumn() As DataColumn
            Get
                Return dcAddComp
            End Get
        End Property

        Public ReadOnly Property AddComCompColumn() As DataColumn
            Get
                Return dcAddComComp
            End Get
        End Property

        Public ReadOnly Property ForzaQuadroColumn() As DataColumn
            Get
                Return dcForzaQuadro
            End Get
        End Property

        Public ReadOnly Property CausaleCUCoriColumn() As DataColumn
            Get
                Return dcCausaleCUCori
            End Get
        End Property

        Public ReadOnly Property TotCompCoriColumn() As DataColumn
            Get
                Return dcTotCompCori
            End Get
        End Property

        Public ReadOnly Property TotCompBisCoriColumn() As DataColumn
            Get
                Return dcTotCompBisCori
            End Get
        End Property

        Public ReadOnly Property TotCompCampioneCoriColumn() As DataColumn
            Get
                Return dcTotCompCampioneCori
            End Get
        End Property

        Public ReadOnly Property TotCompensiColumn() As DataColumn
            Get
                Return dcTotCompensi
            End Get
        End Property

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
        ''' Number of rows in Rows, including rows marked Deleted that are not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer over Rows; an index outside 0 to Count-1 throws IndexOutOfRangeException.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_047Row
            Get
                Return CType(Me.Rows(index), _740_047Row)
            End Get
        End Property

        ''' <summary>
        ''' Same reason as the dataset's Clone: the column fields are rebound to the clone's
        ''' columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_047DataTable = CType(MyBase.Clone, _740_047DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Returns a detached row with defaults applied (Sys_Identity already numbered); it is not
        ''' part of the table until passed to Add_740_047Row.
        ''' </summary>
        Public Function New_740_047Row() As _740_047Row
            Return CType(Me.NewRow, _740_047Row)
        End Function

        ''' <summary>
        ''' Removes the row from Rows completely instead of marking it Deleted, so no pending delete
        ''' remains for a later update step.
        ''' </summary>
        Public Sub Remove_740_047Row(ByVal row As _740_047Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the primary key and the non-null Sys_NumDic, and throws if either is
        ''' violated.
        ''' </summary>
        Public Sub Add_740_047Row(ByVal row As _740_047Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the DataRow objects of Rows, so For Each can cast each item to _740_047Row.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Makes NewRow and every row load produce _740_047Row instances, which is why the CType
        ''' casts in Item, New_740_047Row and FindByKey succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_047Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_047Row)
        End Function

        ''' <summary>
        ''' Values must follow the primary key's column order: ChiavePadreDic, ChiavePadreCustom,
        ''' ChiaveCustom, Sys_NumArc. Rows.Find returns Nothing when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_047Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc}), _740_047Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row. Each property passes the current cell value and the column name to a helper of
    ''' DataRowBase, which does the actual conversion and writing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _740_047Row
        Inherits DataRowBase

        ''' <summary>
        ''' Typed owner table, cached once in the constructor so each property reaches its column
        ''' without casting again.
        ''' </summary>
        Private dt740_047 As _740_047DataTable

        ''' <summary>
        ''' Called by the table's NewRowFromBuilder. Me.Table is already set at this point, so the
        ''' cast to the typed table succeeds.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_047 = CType(Me.Table, _740_047DataTable)
        End Sub

        ''' <summary>
        ''' Reads through GetFieldString, giving it the raw cell value (possibly DBNull) and the
        ''' column name; how a null comes back is decided by that helper.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_047.FLAGColumn), Me.dt740_047.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Setters give SetField the current cell, the new value and the column name; every
                ' other setter in this class follows the same pattern.
                MyBase.SetField(Me(dt740_047.FLAGColumn), Value, Me.dt740_047.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_047.DatVarColumn), Me.dt740_047.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_047.DatVarColumn), Value, Me.dt740_047.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_047.OraVarColumn), Me.dt740_047.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_047.OraVarColumn), Value, Me.dt740_047.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_047.FlagEditColumn), Me.dt740_047.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_047.FlagEditColumn), Value, Me.dt740_047.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_047.ChiavePadreDicColumn), Me.dt740_047.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_047.ChiavePadreDicColumn), Value, Me.dt740_047.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_047.ChiavePadreCustomColumn), Me.dt740_047.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_047.ChiavePadreCustomColumn), Value, Me.dt740_047.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_047.ChiaveCustomColumn), Me.dt740_047.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_047.ChiaveCustomColumn), Value, Me.dt740_047.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read through GetFieldShort; the setter admits only the values 0 and 1.
        ''' </summary>
        Public Property Calcolo() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_047.CalcoloColumn), Me.dt740_047.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The check is a substring test on the text form of the value: 0 gives "0" and 1
                ' gives "1", both found in "0|1", while -1 gives "-1" and 10 gives "10", neither
                ' found. A rejected value shows a message box and leaves the cell unchanged, with
                ' no exception raised.
                If "0|1".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 740_047", Value.ToString))
                Else
                    MyBase.SetField(Me(dt740_047.CalcoloColumn), Value, Me.dt740_047.CalcoloColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' The parameterless getter passes False as the third argument to GetFieldDec; the overload
        ''' below lets the caller choose that flag.
        ''' </summary>
        Public Property CompEse() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_047.CompEseColumn), Me.dt740_047.CompEseColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_047.CompEseColumn), Value, Me.dt740_047.CompEseColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload keyed by bolNegative. It reads the same column as CompEse and passes the flag
        ''' unchanged to GetFieldDec; every other Decimal column has the same pair.
        ''' </summary>
        Public ReadOnly Property CompEse(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_047.CompEseColumn), Me.dt740_047.CompEseColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CompRit() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_047.CompRitColumn), Me.dt740_047.CompRitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_047.CompRitColumn), Value, Me.dt740_047.CompRitColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CompRit(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_047.CompRitColumn), Me.dt740_047.CompRitColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Impon() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_047.ImponColumn), Me.dt740_047.ImponColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_047.ImponColumn), Value, Me.dt740_047.ImponColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Impon(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_047.ImponColumn), Me.dt740_047.ImponColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RitOp() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_047.RitOpColumn), Me.dt740_047.RitOpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_047.RitOpColumn), Value, Me.dt740_047.RitOpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RitOp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_047.RitOpColumn), Me.dt740_047.RitOpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RitTitImp() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_047.RitTitImpColumn), Me.dt740_047.RitTitImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_047.RitTitImpColumn), Value, Me.dt740_047.RitTitImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RitTitImp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_047.RitTitImpColumn), Me.dt740_047.RitTitImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RitTitAcc() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_047.RitTitAccColumn), Me.dt740_047.RitTitAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_047.RitTitAccColumn), Value, Me.dt740_047.RitTitAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RitTitAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_047.RitTitAccColumn), Me.dt740_047.RitTitAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AddComp() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_047.AddCompColumn), Me.dt740_047.AddCompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_047.AddCompColumn), Value, Me.dt740_047.AddCompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AddComp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_047.AddCompColumn), Me.dt740_047.AddCompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AddComComp() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_047.AddComCompColumn), Me.dt740_047.AddComCompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_047.AddComCompColumn), Value, Me.dt740_047.AddComCompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AddComComp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_047.AddComCompColumn), Me.dt740_047.AddComCompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ForzaQuadro() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_047.ForzaQuadroColumn), Me.dt740_047.ForzaQuadroColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_047.ForzaQuadroColumn), Value, Me.dt740_047.ForzaQuadroColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same Decimal getter and setter pair as the amount columns, plus the bolNegative overload
        ''' below.
        ''' </summary>
        Public Property CausaleCUCori() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_047.CausaleCUCoriColumn), Me.dt740_047.CausaleCUCoriColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_047.CausaleCUCoriColumn), Value, Me.dt740_047.CausaleCUCoriColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CausaleCUCori(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_047.CausaleCUCoriColumn), Me.dt740_047.CausaleCUCoriColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotCompCori() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_047.TotCompCoriColumn), Me.dt740_047.TotCompCoriColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_047.TotCompCoriColumn), Value, Me.dt740_047.TotCompCoriColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotCompCori(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_047.TotCompCoriColumn), Me.dt740_047.TotCompCoriColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotCompBisCori() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_047.TotCompBisCoriColumn), Me.dt740_047.TotCompBisCoriColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_047.TotCompBisCoriColumn), Value, Me.dt740_047.TotCompBisCoriColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotCompBisCori(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_047.TotCompBisCoriColumn), Me.dt740_047.TotCompBisCoriColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotCompCampioneCori() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_047.TotCompCampioneCoriColumn), Me.dt740_047.TotCompCampioneCoriColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_047.TotCompCampioneCoriColumn), Value, Me.dt740_047.TotCompCampioneCoriColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotCompCampioneCori(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_047.TotCompCampioneCoriColumn), Me.dt740_047.TotCompCampioneCoriColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotCompensi() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_047.TotCompensiColumn), Me.dt740_047.TotCompensiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dt740_047.TotCompensiColumn), Value, Me.dt740_047.TotCompensiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotCompensi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_047.TotCompensiColumn), Me.dt740_047.TotCompensiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is the fourth primary-key column, so changing it on an attached row is
        ''' checked against the unique key.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_047.Sys_NumArcColumn), Me.dt740_047.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_047.Sys_NumArcColumn), Value, Me.dt740_047.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Assigning a value here overrides the number that AutoIncrement gave the row, and the
        ''' table's next automatic number may then collide with it.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt740_047.Sys_IdentityColumn), Me.dt740_047.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me(dt740_047.Sys_IdentityColumn), Value, Me.dt740_047.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read through GetFieldInt. The column rejects DBNull, so an added row always holds a
        ''' value here.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt740_047.Sys_NumDicColumn), Me.dt740_047.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me(dt740_047.Sys_NumDicColumn), Value, Me.dt740_047.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
