' Defines a typed, serializable DataSet that holds a single table named 740_128, together with the
' typed table and typed row classes for it. The outer dataset either builds a fresh schema or
' rebuilds one from serialization data. The nested table class declares the columns, their
' lengths, the three-column primary key and the base-class settings. The nested row class exposes
' each column as a property that routes through helper methods of DataRowBase. The dataset's table
' field and the table's column fields are cached references, so InitVars must rebind them by name
' after cloning or deserialization. Two integer properties accept only listed values and report a
' rejected value in a message box instead of raising an error.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable lets formatter-based serialization handle the dataset, and the protected
''' constructor below is its way back in. DebuggerStepThrough makes the debugger step over the
''' members instead of into them.
''' </summary>
<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_128
    Inherits DataSetBase

    ''' <summary>
    ''' Cached typed reference to the dataset's one table. InitClass sets it when a fresh schema is
    ''' built. InitVars sets it again by name after deserialization or cloning. The _740_128
    ''' property hands it out.
    ''' </summary>
    Private dt740_128 As [_740_128DataTable]

#Region "Costruttori"
    ''' <summary>
    ''' Builds an empty dataset with a fresh schema. InitClass names the dataset, turns constraint
    ''' checking on and adds a new typed table that already holds all its columns and its unique
    ''' key.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization path. It rebuilds the schema from the XmlSchema string kept in the
    ''' serialization info, then lets the base class load the data into that schema. When the info
    ''' holds no schema string, the dataset falls back to the same fresh schema as the public
    ''' constructor.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If (Not strSchema Is Nothing) Then
            ' The schema is first read into a throwaway plain DataSet, so that its table can be
            ' found by name and merged into this instance instead of being loaded straight into
            ' it.
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table built from ds.Tables("740_128") only takes over the source table's
            ' name and the base-class settings. Its columns arrive through the Merge below, which
            ' with MissingSchemaAction.Add copies every column the target lacks into the table of
            ' the same name. A schema without that table leaves this dataset with no typed table,
            ' and InitVars then leaves the field Nothing.
            If (Not ds.Tables("740_128") Is Nothing) Then tables.Add(New [_740_128DataTable](ds.Tables("740_128")))
            ' The dataset name and the constraint setting come from the serialized schema, not
            ' from InitClass, so a dataset deserialized this way keeps the values it was
            ' serialized with.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The temporary dataset carries only schema, so this merge brings in columns and no
            ' rows. The rows come later, from GetSerializationData.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars has to run after the merge, because only then do the columns it looks up by
            ' name exist in the table.
            InitVars()
        Else
            InitClass()
        End If

        ' This runs after either branch, so the serialized data is read into a schema that is
        ' already in place.
        MyBase.GetSerializationData(info, context)

    End Sub
#End Region 'Costruttori

#Region "Funzioni Friend della classe"
    ''' <summary>
    ''' Rebinds the typed table field to the table named 740_128, then lets that table rebind its
    ''' column fields. The CType throws if a table with that name exists but is a plain DataTable
    ''' rather than the typed class. A missing table leaves the field Nothing and skips the column
    ''' step.
    ''' </summary>
    Friend Sub InitVars()
        dt740_128 = CType(MyBase.tables("740_128"), [_740_128DataTable])
        If Not (dt740_128 Is Nothing) Then dt740_128.InitVars()
    End Sub

    ''' <summary>
    ''' Used only on the fresh-schema paths. It creates the typed table through its parameterless
    ''' constructor, which also defines every column and the key.
    ''' </summary>
    Private Sub InitClass()
        MyBase.DataSetName = "ds740_128"
        ' With EnforceConstraints on, the primary key and the non-null columns are checked each
        ' time a row is added or changed.
        MyBase.EnforceConstraints = True

        dt740_128 = New [_740_128DataTable]
        MyBase.Tables.Add(dt740_128)
    End Sub
#End Region 'Funzioni della classe    

#Region "Funzioni Protetta della classe"
    ''' <summary>
    ''' Returning False tells code that consults this method not to persist the Tables property as
    ''' its own member. The table structure is restored instead from the XmlSchema entry read by the
    ''' deserialization constructor.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same rule for the Relations property. The shown schema defines no relations.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype, or Nothing when none matches.
    ''' The test is on the exact type, so passing a base type such as DataTableBase finds nothing,
    ''' while GetType(_740_128DataTable) finds the one table here. The loop variable is a plain
    ''' DataTable and is returned as DataTableBase through the implicit narrowing that Option Strict
    ''' Off allows. That conversion succeeds whenever objtype derives from DataTableBase.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase

        Dim obj As DataTable

        ' Ciclo di loop tra le tabelle presenti nel Dataset per vedere
        ' la corrispondenza sull' Oggetto Type
        For Each obj In MyBase.Tables
            If Object.Equals(obj.GetType(), objtype) Then
                Return obj
            End If
        Next

        Return Nothing

    End Function
#End Region 'Funzioni della classe

#Region "Proprieta"
    ''' <summary>
    ''' Typed access to the single table. It is Nothing after deserializing a schema that lacked the
    ''' 740_128 table.
    ''' </summary>
    Public ReadOnly Property _740_128() As [_740_128DataTable]
        Get
            Return dt740_128
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the structure into a new ds740_128 but no rows. InitVars then points
    ''' the copy's typed field at the table held in the copy's own collection, so _740_128 on the
    ''' clone does not reach the original's table.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim ds As ds740_128 = CType(MyBase.Clone(), ds740_128)
        ds.InitVars()
        Return ds
    End Function

#End Region 'Proprieta

#Region ""
    ''' <summary>
    ''' Typed table for 740_128. It declares each column with its type and length, keeps a field per
    ''' column so rows reach columns without a name lookup, and makes ChiavePadre, ChiaveCustom and
    ''' Sys_NumArc its primary key. Implementing IEnumerable lets For Each run directly over the
    ''' table's rows.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class [_740_128DataTable]
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        ''' <summary>
        ''' Cached column references. InitClass fills them for a new schema, and InitVars fills them
        ''' after cloning or deserialization. The row properties read them through the matching
        ''' ...Column properties.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcTR_Calcolo As DataColumn
        Private dcTR01_PluSos As DataColumn
        Private dcTR01_Plusvalenze As DataColumn
        Private dcTR02_NumMod As DataColumn
        Private dcTR02_TotRic As DataColumn
        Private dcTR02_TotSos As DataColumn
        Private dcTR02_TassOrd As DataColumn
        Private dcTR02_TassSep As DataColumn
        Private dcTR03_Plusv As DataColumn
        Private dcTR03_PlusvSos As DataColumn
        Private dcTR03_PlusvSep As DataColumn
        Private dcTR03_AccDov As DataColumn
        Private dcTR03_RipPlusvRicSos As DataColumn
        Private dcTR05_NumMod As DataColumn
        Private dcTR06_NumMod As DataColumn
        Private dcTR11_NumMod As DataColumn
        Private dcTR01_Tassazione As DataColumn
        Private dcStabOrg As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Builds the full column set through InitClass, then sets the base-class settings. The
        ''' other constructor sets the same values, so both creation paths configure the table
        ''' alike.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_128")
            InitClass()
            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Used on the deserialization path. It copies the source table's name and the base-class
        ''' settings but no columns. The table has no schema until the dataset merges the serialized
        ''' schema into it and calls InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Looks up each column by name. The collection returns Nothing for an absent name, so a
        ''' schema lacking a column leaves that field, and the matching ...Column property, Nothing.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcTR_Calcolo = MyBase.Columns("TR_Calcolo")
            dcTR01_PluSos = MyBase.Columns("TR01_PluSos")
            dcTR01_Plusvalenze = MyBase.Columns("TR01_Plusvalenze")
            dcTR02_NumMod = MyBase.Columns("TR02_NumMod")
            dcTR02_TotRic = MyBase.Columns("TR02_TotRic")
            dcTR02_TotSos = MyBase.Columns("TR02_TotSos")
            dcTR02_TassOrd = MyBase.Columns("TR02_TassOrd")
            dcTR02_TassSep = MyBase.Columns("TR02_TassSep")
            dcTR03_Plusv = MyBase.Columns("TR03_Plusv")
            dcTR03_PlusvSos = MyBase.Columns("TR03_PlusvSos")
            dcTR03_PlusvSep = MyBase.Columns("TR03_PlusvSep")
            dcTR03_AccDov = MyBase.Columns("TR03_AccDov")
            dcTR03_RipPlusvRicSos = MyBase.Columns("TR03_RipPlusvRicSos")
            dcTR05_NumMod = MyBase.Columns("TR05_NumMod")
            dcTR06_NumMod = MyBase.Columns("TR06_NumMod")
            dcTR11_NumMod = MyBase.Columns("TR11_NumMod")
            dcTR01_Tassazione = MyBase.Columns("TR01_Tassazione")
            dcStabOrg = MyBase.Columns("StabOrg")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Declares every column in a fixed order, each mapped as an XML element. For string
        ''' columns MaxLength is enforced when a value is stored. For example, assigning a
        ''' 7-character string to DatVar (length 6) raises an error instead of truncating the value.
        ''' </summary>
        Private Sub InitClass()

            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)

            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)

            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)

            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The PK entry in ExtendedProperties is only a marker carried with the column for
            ' other code to read. The primary key itself comes from the constraint added at the
            ' end of this method.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadre)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)

            ' The short-integer columns TR_Calcolo and TR01_Tassazione accept only listed values,
            ' but that check lives in the row setters, not in the column.
            dcTR_Calcolo = New DataColumn("TR_Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR_Calcolo)

            dcTR01_PluSos = New DataColumn("TR01_PluSos", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR01_PluSos)

            dcTR01_Plusvalenze = New DataColumn("TR01_Plusvalenze", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR01_Plusvalenze)

            dcTR02_NumMod = New DataColumn("TR02_NumMod", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR02_NumMod)

            dcTR02_TotRic = New DataColumn("TR02_TotRic", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR02_TotRic)

            dcTR02_TotSos = New DataColumn("TR02_TotSos", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR02_TotSos)

            dcTR02_TassOrd = New DataColumn("TR02_TassOrd", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR02_TassOrd)

            dcTR02_TassSep = New DataColumn("TR02_TassSep", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR02_TassSep)

            dcTR03_Plusv = New DataColumn("TR03_Plusv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR03_Plusv)

            dcTR03_PlusvSos = New DataColumn("TR03_PlusvSos", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR03_PlusvSos)

            dcTR03_PlusvSep = New DataColumn("TR03_PlusvSep", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR03_PlusvSep)

            dcTR03_AccDov = New DataColumn("TR03_AccDov", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR03_AccDov)

            dcTR03_RipPlusvRicSos = New DataColumn("TR03_RipPlusvRicSos", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR03_RipPlusvRicSos)

            dcTR05_NumMod = New DataColumn("TR05_NumMod", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR05_NumMod)

            dcTR06_NumMod = New DataColumn("TR06_NumMod", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR06_NumMod)

            dcTR11_NumMod = New DataColumn("TR11_NumMod", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR11_NumMod)

            dcTR01_Tassazione = New DataColumn("TR01_Tassazione", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR01_Tassazione)

            dcStabOrg = New DataColumn("StabOrg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcStabOrg.MaxLength = 1
            MyBase.Columns.Add(dcStabOrg)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)

            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Auto-increment with seed 1 and step 1 numbers rows as this table creates them: the
            ' first new row gets 1, the next gets 2, and so on. AllowDBNull False makes a value
            ' mandatory.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' This column is not nullable and has neither a default nor auto-increment. Each row
            ' must therefore get a value before it is added to the table, or the add fails with a
            ' null-value error.
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            ' The final True makes this constraint the table's primary key over ChiavePadre,
            ' ChiaveCustom and Sys_NumArc, in that order. It rejects a second row with the same
            ' three values, and it is the key that FindByKey searches. Primary key columns also
            ' stop accepting nulls, Sys_NumArc included, even though it carries no PK marker.
            MyBase.Constraints.Add(New UniqueConstraint("Uqc740_128", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))

        End Sub

        ''' <summary>
        ''' Read-only accessors for the cached column fields. The row class uses them both to read
        ''' the cell and to get the column name it passes to the base helpers.
        ''' </summary>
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
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property
        Public ReadOnly Property TR_CalcoloColumn() As DataColumn
            Get
                Return dcTR_Calcolo
            End Get
        End Property
        Public ReadOnly Property TR01_PluSosColumn() As DataColumn
            Get
                Return dcTR01_PluSos
            End Get
        End Property
        Public ReadOnly Property TR01_PlusvalenzeColumn() As DataColumn
            Get
                Return dcTR01_Plusvalenze
            End Get
        End Property
        Public ReadOnly Property TR02_NumModColumn() As DataColumn
            Get
                Return dcTR02_NumMod
            End Get
        End Property
        Public ReadOnly Property TR02_TotRicColumn() As DataColumn
            Get
                Return dcTR02_TotRic
            End Get
        End Property
        Public ReadOnly Property TR02_TotSosColumn() As DataColumn
            Get
                Return dcTR02_TotSos
            End Get
        End Property
        Public ReadOnly Property TR02_TassOrdColumn() As DataColumn
            Get
                Return dcTR02_TassOrd
            End Get
        End Property
        Public ReadOnly Property TR02_TassSepColumn() As DataColumn
            Get
                Return dcTR02_TassSep
            End Get
        End Property
        Public ReadOnly Property TR03_PlusvColumn() As DataColumn
            Get
                Return dcTR03_Plusv
            End Get
        End Property
        Public ReadOnly Property TR03_PlusvSosColumn() As DataColumn
            Get
                Return dcTR03_PlusvSos
            End Get
        End Property
        Public ReadOnly Property TR03_PlusvSepColumn() As DataColumn
            Get
                Return dcTR03_PlusvSep
            End Get
        End Property
        Public ReadOnly Property TR03_AccDovColumn() As DataColumn
            Get
                Return dcTR03_AccDov
            End Get
        End Property
        Public ReadOnly Property TR03_RipPlusvRicSosColumn() As DataColumn
            Get
                Return dcTR03_RipPlusvRicSos
            End Get
        End Property
        Public ReadOnly Property TR05_NumModColumn() As DataColumn
            Get
                Return dcTR05_NumMod
            End Get
        End Property
        Public ReadOnly Property TR06_NumModColumn() As DataColumn
            Get
                Return dcTR06_NumMod
            End Get
        End Property
        Public ReadOnly Property TR11_NumModColumn() As DataColumn
            Get
                Return dcTR11_NumMod
            End Get
        End Property
        Public ReadOnly Property TR01_TassazioneColumn() As DataColumn
            Get
                Return dcTR01_Tassazione
            End Get
        End Property
        Public ReadOnly Property StabOrgColumn() As DataColumn
            Get
                Return dcStabOrg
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

#Region "Proprieta"

        ''' <summary>
        ''' Counts every entry in Rows, including rows marked deleted whose changes have not yet
        ''' been accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes into Rows by position and casts the result to the typed row. An index outside 0
        ''' to Count - 1 raises the collection's out-of-range error.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As [_740_128Row]
            Get
                Return CType(MyBase.Rows(index), [_740_128Row])
            End Get
        End Property
#End Region 'Proprieta

#Region "Metodi della classe"
        ''' <summary>
        ''' The base Clone produces a table of the same type with the same columns and no rows.
        ''' InitVars rebinds the copy's column fields to its own columns, so they no longer refer to
        ''' the original table's columns.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim dt As [_740_128DataTable] = CType(MyBase.Clone, [_740_128DataTable])
            dt.InitVars()
            Return dt
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder below, so the cast to the typed row succeeds. The
        ''' new row is detached, already holds its next Sys_Identity value, and joins the table only
        ''' through Add_740_128Row.
        ''' </summary>
        Public Function New_740_128Row() As [_740_128Row]
            Return CType(Me.NewRow, [_740_128Row])
        End Function

        ''' <summary>
        ''' Rows.Remove drops the row outright instead of only marking it deleted, so the removal
        ''' does not appear among the table's pending changes.
        ''' </summary>
        Public Sub Remove_740_128Row(ByVal row As [_740_128Row])
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the primary key and the non-null columns. A second row with the same
        ''' ChiavePadre, ChiaveCustom and Sys_NumArc, or a row without Sys_NumDic, is refused with
        ''' an exception.
        ''' </summary>
        Public Sub Add_740_128Row(ByVal row As [_740_128Row])
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Hands out the enumerator of the underlying Rows collection. For Each over the table
        ''' therefore yields the rows as Object, and they can be cast to _740_128Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The base table calls this when it builds a row, so rows created through NewRow come out
        ''' as _740_128Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New [_740_128Row](builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to the base table, so that arrays of rows it creates use
        ''' this type.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType([_740_128Row])
        End Function

        ''' <summary>
        ''' Searches the primary key set by the Uqc740_128 constraint, so the three arguments must
        ''' follow the key's column order. For example, FindByKey("A001", "B01", "001") returns the
        ''' row whose three key cells hold exactly those strings, or Nothing when no such row
        ''' exists.
        ''' </summary>
        Public Function FindByKey(ChiavePadre As String, ChiaveCustom As String, Sys_NumArc As String) As [_740_128Row]
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), [_740_128Row])
        End Function
#End Region 'Metodi della classe

    End Class
#End Region 'Tabella 740_128 di definizione

#Region ""
    ''' <summary>
    ''' Typed row. Each column is a property whose getter and setter pass the raw cell and the
    ''' column name to DataRowBase helpers. The 64-bit amount columns also have a read-only overload
    ''' taking bolNegative, which is handed to the helper unchanged; the plain form passes False.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class [_740_128Row]
        Inherits DataRowBase

        'Riferimento a DataTable _740_128
        Private dt740_128 As [_740_128DataTable]

        ''' <summary>
        ''' The builder ties the row to its table, so Me.Table is already the typed table here and
        ''' is cached for all the property accessors.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_128 = CType(Me.Table, [_740_128DataTable])
        End Sub

#Region "Proprieta"  
        ''' <summary>
        ''' The getter and setter pass the current cell together with the column name to the base
        ''' helpers, which hold the conversion rules. The plain properties below follow the same
        ''' pattern.
        ''' </summary>
        Public Property FLAG() As System.String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_128.FLAGColumn), dt740_128.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(MyBase.Item(dt740_128.FLAGColumn), Value, dt740_128.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As System.String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_128.DatVarColumn), dt740_128.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(MyBase.Item(dt740_128.DatVarColumn), Value, dt740_128.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As System.String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_128.OraVarColumn), dt740_128.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(MyBase.Item(dt740_128.OraVarColumn), Value, dt740_128.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As System.String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_128.FlagEditColumn), dt740_128.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(MyBase.Item(dt740_128.FlagEditColumn), Value, dt740_128.FlagEditColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' First part of the primary key, up to four characters. While constraints are enforced, a
        ''' change that would duplicate another row's three-part key is rejected when it is stored.
        ''' </summary>
        Public Property ChiavePadre() As System.String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_128.ChiavePadreColumn), dt740_128.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(MyBase.Item(dt740_128.ChiavePadreColumn), Value, dt740_128.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As System.String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_128.ChiaveCustomColumn), dt740_128.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(MyBase.Item(dt740_128.ChiaveCustomColumn), Value, dt740_128.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property TR_Calcolo() As Int16
            Get
                Return Me.GetFieldShort(MyBase.Item(dt740_128.TR_CalcoloColumn), dt740_128.TR_CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' The check searches for the value's text inside "0|1". Setting 1 finds "1" and
                ' stores it. Setting 2 finds nothing, so a message box appears and the cell keeps
                ' its old value. The caller gets no exception, so code that needs to know whether
                ' the value was stored must read it back.
                If Not ("0|1").Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TR_Calcolo della tabella 740_128", value.ToString()))
                    Exit Property
                End If
                Me.SetField(MyBase.Item(dt740_128.TR_CalcoloColumn), Value, dt740_128.TR_CalcoloColumn.ColumnName)
            End Set
        End Property
        Public Property TR01_PluSos() As Int64
            Get
                ' The plain getter calls the helper with bolNegative False. The overload below
                ' lets the caller choose the flag.
                Return Me.GetFieldlong(MyBase.Item(dt740_128.TR01_PluSosColumn), dt740_128.TR01_PluSosColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(MyBase.Item(dt740_128.TR01_PluSosColumn), Value, dt740_128.TR01_PluSosColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload over the same cell as the property above. It differs only in passing
        ''' the caller's bolNegative to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property TR01_PluSos(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(MyBase.Item(dt740_128.TR01_PluSosColumn), dt740_128.TR01_PluSosColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TR01_Plusvalenze() As Int64
            Get
                Return Me.GetFieldlong(MyBase.Item(dt740_128.TR01_PlusvalenzeColumn), dt740_128.TR01_PlusvalenzeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(MyBase.Item(dt740_128.TR01_PlusvalenzeColumn), Value, dt740_128.TR01_PlusvalenzeColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR01_Plusvalenze(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(MyBase.Item(dt740_128.TR01_PlusvalenzeColumn), dt740_128.TR01_PlusvalenzeColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TR02_NumMod() As Int16
            Get
                Return Me.GetFieldShort(MyBase.Item(dt740_128.TR02_NumModColumn), dt740_128.TR02_NumModColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(MyBase.Item(dt740_128.TR02_NumModColumn), Value, dt740_128.TR02_NumModColumn.ColumnName)
            End Set
        End Property
        Public Property TR02_TotRic() As Int64
            Get
                Return Me.GetFieldlong(MyBase.Item(dt740_128.TR02_TotRicColumn), dt740_128.TR02_TotRicColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(MyBase.Item(dt740_128.TR02_TotRicColumn), Value, dt740_128.TR02_TotRicColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR02_TotRic(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(MyBase.Item(dt740_128.TR02_TotRicColumn), dt740_128.TR02_TotRicColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TR02_TotSos() As Int64
            Get
                Return Me.GetFieldlong(MyBase.Item(dt740_128.TR02_TotSosColumn), dt740_128.TR02_TotSosColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(MyBase.Item(dt740_128.TR02_TotSosColumn), Value, dt740_128.TR02_TotSosColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR02_TotSos(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(MyBase.Item(dt740_128.TR02_TotSosColumn), dt740_128.TR02_TotSosColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TR02_TassOrd() As Int64
            Get
                Return Me.GetFieldlong(MyBase.Item(dt740_128.TR02_TassOrdColumn), dt740_128.TR02_TassOrdColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(MyBase.Item(dt740_128.TR02_TassOrdColumn), Value, dt740_128.TR02_TassOrdColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR02_TassOrd(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(MyBase.Item(dt740_128.TR02_TassOrdColumn), dt740_128.TR02_TassOrdColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TR02_TassSep() As Int64
            Get
                Return Me.GetFieldlong(MyBase.Item(dt740_128.TR02_TassSepColumn), dt740_128.TR02_TassSepColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(MyBase.Item(dt740_128.TR02_TassSepColumn), Value, dt740_128.TR02_TassSepColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR02_TassSep(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(MyBase.Item(dt740_128.TR02_TassSepColumn), dt740_128.TR02_TassSepColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TR03_Plusv() As Int64
            Get
                Return Me.GetFieldlong(MyBase.Item(dt740_128.TR03_PlusvColumn), dt740_128.TR03_PlusvColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(MyBase.Item(dt740_128.TR03_PlusvColumn), Value, dt740_128.TR03_PlusvColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR03_Plusv(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(MyBase.Item(dt740_128.TR03_PlusvColumn), dt740_128.TR03_PlusvColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TR03_PlusvSos() As Int64
            Get
                Return Me.GetFieldlong(MyBase.Item(dt740_128.TR03_PlusvSosColumn), dt740_128.TR03_PlusvSosColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(MyBase.Item(dt740_128.TR03_PlusvSosColumn), Value, dt740_128.TR03_PlusvSosColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR03_PlusvSos(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(MyBase.Item(dt740_128.TR03_PlusvSosColumn), dt740_128.TR03_PlusvSosColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TR03_PlusvSep() As Int64
            Get
                Return Me.GetFieldlong(MyBase.Item(dt740_128.TR03_PlusvSepColumn), dt740_128.TR03_PlusvSepColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(MyBase.Item(dt740_128.TR03_PlusvSepColumn), Value, dt740_128.TR03_PlusvSepColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR03_PlusvSep(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(MyBase.Item(dt740_128.TR03_PlusvSepColumn), dt740_128.TR03_PlusvSepColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TR03_AccDov() As Int64
            Get
                Return Me.GetFieldlong(MyBase.Item(dt740_128.TR03_AccDovColumn), dt740_128.TR03_AccDovColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(MyBase.Item(dt740_128.TR03_AccDovColumn), Value, dt740_128.TR03_AccDovColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR03_AccDov(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(MyBase.Item(dt740_128.TR03_AccDovColumn), dt740_128.TR03_AccDovColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TR03_RipPlusvRicSos() As Int64
            Get
                Return Me.GetFieldlong(MyBase.Item(dt740_128.TR03_RipPlusvRicSosColumn), dt740_128.TR03_RipPlusvRicSosColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(MyBase.Item(dt740_128.TR03_RipPlusvRicSosColumn), Value, dt740_128.TR03_RipPlusvRicSosColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TR03_RipPlusvRicSos(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(MyBase.Item(dt740_128.TR03_RipPlusvRicSosColumn), dt740_128.TR03_RipPlusvRicSosColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TR05_NumMod() As Int16
            Get
                Return Me.GetFieldShort(MyBase.Item(dt740_128.TR05_NumModColumn), dt740_128.TR05_NumModColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(MyBase.Item(dt740_128.TR05_NumModColumn), Value, dt740_128.TR05_NumModColumn.ColumnName)
            End Set
        End Property
        Public Property TR06_NumMod() As Int16
            Get
                Return Me.GetFieldShort(MyBase.Item(dt740_128.TR06_NumModColumn), dt740_128.TR06_NumModColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(MyBase.Item(dt740_128.TR06_NumModColumn), Value, dt740_128.TR06_NumModColumn.ColumnName)
            End Set
        End Property
        Public Property TR11_NumMod() As Int16
            Get
                Return Me.GetFieldShort(MyBase.Item(dt740_128.TR11_NumModColumn), dt740_128.TR11_NumModColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(MyBase.Item(dt740_128.TR11_NumModColumn), Value, dt740_128.TR11_NumModColumn.ColumnName)
            End Set
        End Property
        Public Property TR01_Tassazione() As Int16
            Get
                Return Me.GetFieldShort(MyBase.Item(dt740_128.TR01_TassazioneColumn), dt740_128.TR01_TassazioneColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Same text search as TR_Calcolo, this time against "0|1|2". Values 0, 1 and 2 are
                ' stored, while 3 or -1 bring up the message box and leave the cell as it was.
                If Not ("0|1|2").Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TR01_Tassazione della tabella 740_128", value.ToString()))
                    Exit Property
                End If
                Me.SetField(MyBase.Item(dt740_128.TR01_TassazioneColumn), Value, dt740_128.TR01_TassazioneColumn.ColumnName)
            End Set
        End Property
        Public Property StabOrg() As System.String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_128.StabOrgColumn), dt740_128.StabOrgColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(MyBase.Item(dt740_128.StabOrgColumn), Value, dt740_128.StabOrgColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Third part of the primary key, up to three characters. Changing it on a row already in
        ''' the table is checked against the other rows' keys.
        ''' </summary>
        Public Property Sys_NumArc() As System.String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_128.Sys_NumArcColumn), dt740_128.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(MyBase.Item(dt740_128.Sys_NumArcColumn), Value, dt740_128.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Writable even though the column auto-increments, so an explicit value replaces the one
        ''' generated when the row was created. This column is not in the primary key, so a repeated
        ''' value here is not rejected.
        ''' </summary>
        Public Property Sys_Identity() As System.Int32
            Get
                Return Me.GetFieldInt(MyBase.Item(dt740_128.Sys_IdentityColumn), dt740_128.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                Me.SetField(MyBase.Item(dt740_128.Sys_IdentityColumn), Value, dt740_128.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Mandatory column. A row needs a value here before Add_740_128Row accepts it.
        ''' </summary>
        Public Property Sys_NumDic() As System.Int32
            Get
                Return Me.GetFieldInt(MyBase.Item(dt740_128.Sys_NumDicColumn), dt740_128.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                Me.SetField(MyBase.Item(dt740_128.Sys_NumDicColumn), Value, dt740_128.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
#End Region 'Proprieta

    End Class
#End Region 'Tabella 740_128


End Class
