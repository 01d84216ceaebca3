Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable lets the DataSet go through runtime serialization, which is why the protected
''' constructor below exists; DebuggerStepThrough makes the debugger step over this class's members.
''' </summary>
<Serializable(), _
    System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_394
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the table named "740_394" in Tables. The _740_394 property returns it,
    ''' and InitClass, InitVars and Clone must keep it pointing at the table this instance actually
    ''' holds.
    ''' </summary>
    Private dt740_394 As _740_394DataTable

    ''' <summary>
    ''' Builds an empty DataSet with the full default schema through InitClass.
    ''' </summary>
    Sub New()
        Call InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. It rebuilds the schema from the "XmlSchema" string that was
    ''' stored with the object and then loads the data with GetSerializationData.
    ''' </summary>
    Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)

        'Legge la struttura vera e propria della tabella nel caso di serializzazione remota
        Dim strSchema As System.String = CType(info.GetValue("XmlSchema", GetType(System.String)), System.String)

        ' When a schema string was stored, the structure comes from it. Otherwise the default
        ' structure from InitClass is used.
        If Not (strSchema Is Nothing) Then
            Dim dsTmp As DataSet = New DataSet()
            dsTmp.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table is added empty, because the constructor that takes a table copies
            ' only its name. Its columns come from the Merge below. If the schema has no "740_394"
            ' table, no typed table is added.
            If Not (dsTmp.Tables("740_394") Is Nothing) Then Tables.Add(New _740_394DataTable(dsTmp.Tables("740_394")))

            ' Name and constraint setting are copied from the schema so that the rebuilt DataSet
            ' matches the serialized one.
            DataSetName = dsTmp.DataSetName
            EnforceConstraints = dsTmp.EnforceConstraints
            ' Merging the schema-only DataSet with MissingSchemaAction.Add creates the columns in
            ' the typed table that was added above. Because preserveChanges is False and dsTmp has
            ' no rows, the merge brings in schema only.
            Merge(dsTmp, False, Data.MissingSchemaAction.Add)
            ' This must run after the Merge. InitVars looks up columns by name, and before the
            ' Merge those lookups return Nothing, which would leave every row property without a
            ' column.
            Call InitVars()
        Else
            ' With no stored schema, InitClass gives the same layout as the parameterless
            ' constructor.
            Call InitClass()
        End If
        ' Runs last, after the tables exist, so that the serialized data has tables to go into.
        GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Rebinds the cached table field by name. If the table is absent the field stays Nothing, and
    ''' the table-level InitVars is skipped so that no call is made on Nothing.
    ''' </summary>
    Friend Sub InitVars()
        dt740_394 = CType(Tables("740_394"), _740_394DataTable)
        If Not (dt740_394 Is Nothing) Then dt740_394.InitVars()
    End Sub

    ''' <summary>
    ''' Sets up the default state: the DataSet name, constraint checking turned on, and a freshly
    ''' built typed table that is both cached and added to Tables.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds740_394"
        EnforceConstraints = True

        dt740_394 = New _740_394DataTable()
        Tables.Add(dt740_394)

    End Sub

    ''' <summary>
    ''' Returning False here and in ShouldSerializeRelations keeps property-based serialization from
    ''' writing out the Tables and Relations collections; the structure is rebuilt by the
    ''' constructors instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function


    ''' <summary>
    ''' Scans Tables in order and returns the first table whose runtime type is exactly objtype; a
    ''' subclass does not match. Returns Nothing if no table matches. If the matched type is not a
    ''' DataTableBase, the CType fails.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each recDato As Data.DataTable In Tables
            If recDato.GetType Is objtype Then
                Return CType(recDato, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field, not a fresh lookup, so after Clone or deserialization it is only
    ''' correct once InitVars has run.
    ''' </summary>
    Public ReadOnly Property _740_394() As _740_394DataTable

        Get
            Return dt740_394
        End Get

    End Property

    ''' <summary>
    ''' The base Clone copies the structure but not the rows. InitVars then points the clone's
    ''' cached field at the table inside the clone, so cln._740_394 does not refer to a table
    ''' created during the clone's construction.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_394 = CType(MyBase.Clone, ds740_394)

        cln.InitVars()

        Return cln

    End Function


    ''' <summary>
    ''' Typed table for "740_394". It owns the column definitions and the primary key, and it
    ''' creates _740_394Row instances so that the typed row properties work on every row in it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_394DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' One cached DataColumn per column, filled by InitClass when the columns are built or by
        ''' InitVars when they already exist. Row properties read them on every access.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiavePadreMov As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcCalcolo As DataColumn
        Private dcDenomDip As DataColumn
        Private dcDatPart As DataColumn
        Private dcDatArr As DataColumn
        Private dcNumGG As DataColumn
        Private dcEstremiDoc As DataColumn
        Private dcDenomCli As DataColumn
        Private dcCodComDest As DataColumn
        Private dcComDest As DataColumn
        Private dcProDest As DataColumn
        Private dcCapDest As DataColumn
        Private dcIndDest As DataColumn
        Private dcTipo As DataColumn
        Private dcProvenienza As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Parameterless constructor used for a new DataSet. It builds all columns through
        ''' InitClass and then sets the base-class settings.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_394")
            Call InitClass()

            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Takes only the name of the given table, not its columns. The caller must supply the
        ''' columns (the deserialization constructor does this with Merge) and then call InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As Data.DataTable)
            MyBase.New(table.TableName)

            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Binds each column field by name. A column that is missing from Columns leaves its field
        ''' as Nothing, and the matching row property then fails when used.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadreDic = Columns("ChiavePadreDic")
            dcChiavePadreCustom = Columns("ChiavePadreCustom")
            dcChiavePadreMov = Columns("ChiavePadreMov")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcChiaveMov = Columns("ChiaveMov")
            dcCalcolo = Columns("Calcolo")
            dcDenomDip = Columns("DenomDip")
            dcDatPart = Columns("DatPart")
            dcDatArr = Columns("DatArr")
            dcNumGG = Columns("NumGG")
            dcEstremiDoc = Columns("EstremiDoc")
            dcDenomCli = Columns("DenomCli")
            dcCodComDest = Columns("CodComDest")
            dcComDest = Columns("ComDest")
            dcProDest = Columns("ProDest")
            dcCapDest = Columns("CapDest")
            dcIndDest = Columns("IndDest")
            dcTipo = Columns("Tipo")
            dcProvenienza = Columns("Provenienza")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Creates the 26 columns in a fixed order and then the primary key. String columns get a
        ''' MaxLength, so storing a longer string is rejected by the DataTable; for example FLAG
        ''' (MaxLength 1) takes "A" but not "AB".
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' "PK" is only an extended-property marker. The real key is the UniqueConstraint at
            ' the end of this method, and the two sets differ: DenomDip carries the marker but is
            ' not in the key, while Sys_NumArc is in the key without the marker.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreCustom)
            dcChiavePadreMov = New DataColumn("ChiavePadreMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreMov.MaxLength = 4
            dcChiavePadreMov.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreMov)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveMov)
            ' Int16 column with no default. The row setter limits it to 0 or 1.
            dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcolo)
            dcDenomDip = New DataColumn("DenomDip", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDenomDip.MaxLength = 60
            dcDenomDip.ExtendedProperties.Add("PK", True)
            Columns.Add(dcDenomDip)
            dcDatPart = New DataColumn("DatPart", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatPart.MaxLength = 8
            Columns.Add(dcDatPart)
            dcDatArr = New DataColumn("DatArr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatArr.MaxLength = 8
            Columns.Add(dcDatArr)
            dcNumGG = New DataColumn("NumGG", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumGG)
            dcEstremiDoc = New DataColumn("EstremiDoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcEstremiDoc.MaxLength = 10
            Columns.Add(dcEstremiDoc)
            dcDenomCli = New DataColumn("DenomCli", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDenomCli.MaxLength = 60
            Columns.Add(dcDenomCli)
            dcCodComDest = New DataColumn("CodComDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodComDest.MaxLength = 4
            Columns.Add(dcCodComDest)
            dcComDest = New DataColumn("ComDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcComDest.MaxLength = 28
            Columns.Add(dcComDest)
            dcProDest = New DataColumn("ProDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcProDest.MaxLength = 2
            Columns.Add(dcProDest)
            dcCapDest = New DataColumn("CapDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCapDest.MaxLength = 5
            Columns.Add(dcCapDest)
            dcIndDest = New DataColumn("IndDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcIndDest.MaxLength = 30
            Columns.Add(dcIndDest)
            dcTipo = New DataColumn("Tipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTipo)
            dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcProvenienza)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)
            ' Non-null, auto-incrementing identity. A table that starts empty gives new rows 1, 2,
            ' 3 and so on, with seed 1 and step 1, whether or not the rows are later added.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            ' Non-null and not auto-filled, so it must hold a value before the row is added to the
            ' table; otherwise the DataTable refuses the row.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)

            ' The last argument True makes this constraint the table's primary key, over these six
            ' columns in this order. The DataTable therefore requires each of the six to be
            ' non-null and their combination to be unique, and FindByKey depends on this key.
            Constraints.Add(New UniqueConstraint("Uqc740_394", _
                New DataColumn() {dcChiavePadreDic, _
                        dcChiavePadreCustom, _
                        dcChiavePadreMov, _
                        dcChiaveCustom, _
                        dcChiaveMov, _
                        dcSys_NumArc}, True))

        End Sub

        ''' <summary>
        ''' The …Column properties give read-only access to the cached fields. They return Nothing
        ''' until InitClass or InitVars has bound them.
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
        Public ReadOnly Property ChiavePadreMovColumn() As DataColumn
            Get
                Return dcChiavePadreMov
            End Get
        End Property
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property
        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property
        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property
        Public ReadOnly Property DenomDipColumn() As DataColumn
            Get
                Return dcDenomDip
            End Get
        End Property
        Public ReadOnly Property DatPartColumn() As DataColumn
            Get
                Return dcDatPart
            End Get
        End Property
        Public ReadOnly Property DatArrColumn() As DataColumn
            Get
                Return dcDatArr
            End Get
        End Property
        Public ReadOnly Property NumGGColumn() As DataColumn
            Get
                Return dcNumGG
            End Get
        End Property
        Public ReadOnly Property EstremiDocColumn() As DataColumn
            Get
                Return dcEstremiDoc
            End Get
        End Property
        Public ReadOnly Property DenomCliColumn() As DataColumn
            Get
                Return dcDenomCli
            End Get
        End Property
        Public ReadOnly Property CodComDestColumn() As DataColumn
            Get
                Return dcCodComDest
            End Get
        End Property
        Public ReadOnly Property ComDestColumn() As DataColumn
            Get
                Return dcComDest
            End Get
        End Property
        Public ReadOnly Property ProDestColumn() As DataColumn
            Get
                Return dcProDest
            End Get
        End Property
        Public ReadOnly Property CapDestColumn() As DataColumn
            Get
                Return dcCapDest
            End Get
        End Property
        Public ReadOnly Property IndDestColumn() As DataColumn
            Get
                Return dcIndDest
            End Get
        End Property
        Public ReadOnly Property TipoColumn() As DataColumn
            Get
                Return dcTipo
            End Get
        End Property
        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return dcProvenienza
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
        ''' Row count as held by Rows. Rows removed with Remove_740_394Row are no longer counted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer over Rows. An index outside 0 to Count-1 throws from the Rows collection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_394Row
            Get
                Return CType(Rows(index), _740_394Row)
            End Get
        End Property

        ''' <summary>
        ''' As with the DataSet Clone, the base call copies the structure only, and InitVars rebinds
        ''' every column field to the clone's own columns so that the clone's rows use them.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_394DataTable = CType(MyBase.Clone(), _740_394DataTable)

            cln.InitVars()

            Return cln
        End Function
        ''' <summary>
        ''' NewRow builds the row through NewRowFromBuilder, which is why the cast to _740_394Row
        ''' holds. The row is detached until Add_740_394Row, and it already has its Sys_Identity
        ''' number.
        ''' </summary>
        Public Function New_740_394Row() As _740_394Row

            Return CType(NewRow, _740_394Row)

        End Function

        ''' <summary>
        ''' Removes the row from the collection entirely. Unlike Delete, this leaves no row in the
        ''' Deleted state.
        ''' </summary>
        Public Sub Remove_740_394Row(ByVal row As _740_394Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the row against the table's rules: MaxLength, non-null Sys_NumDic and a
        ''' unique six-column key. A duplicate key or a null key column makes the add fail.
        ''' </summary>
        Public Sub Add_740_394Row(ByVal row As _740_394Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Lets For Each run over the table directly. Items come back as Object and must be cast to
        ''' _740_394Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' The DataTable calls this hook for every row it creates, including rows loaded or merged
        ''' in, so every row in this table is a _740_394Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_394Row(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class as the table's row type.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_394Row)
        End Function

        ''' <summary>
        ''' Looks up a row by the primary key built in InitClass. The six values must follow the
        ''' constraint's column order. Returns Nothing when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiavePadreMov As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_394Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_394Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row. Each property reads or writes one column through the table's cached column
    ''' fields, sending the value through the base-class helpers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_394Row
        Inherits DataRowBase

        ''' <summary>
        ''' The owning typed table, taken from Table when the row is built, so that properties can
        ''' reach its column fields.
        ''' </summary>
        Private dt740_394 As _740_394DataTable

        ''' <summary>
        ''' Rows are built only by the table through a DataRowBuilder (see NewRowFromBuilder), so
        ''' Table is always a _740_394DataTable here.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            dt740_394 = CType(Table, _740_394DataTable)

        End Sub

        ''' <summary>
        ''' Getter pattern used by every property: read the stored value into objData, let the
        ''' base-class helper produce the typed result from it, and then compare the stored value
        ''' with objData.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Dim objData As Object
                objData = Me(dt740_394.FLAGColumn)
                FLAG = GetFieldString(objData, dt740_394.FLAGColumn.ColumnName)
                ' The row is written back only when the helper left objData different from the
                ' stored value, so a read that changes nothing does not write to the row.
                If Not Object.Equals(Me(dt740_394.FLAGColumn), objData) Then Me(dt740_394.FLAGColumn) = objData
            End Get
            Set(ByVal value As String)
                ' Setter pattern used by every property: start from the stored value, let SetField
                ' update objData from value, and then store objData. The column receives whatever
                ' SetField left in objData, not value directly.
                Dim objData As Object
                objData = Me(dt740_394.FLAGColumn)
                SetField(objData, value, dt740_394.FLAGColumn.ColumnName)
                Me(dt740_394.FLAGColumn) = objData
            End Set
        End Property
        ''' <summary>
        ''' Same getter and setter pattern, on DatVar (MaxLength 6).
        ''' </summary>
        Public Property DatVar() As String
            Get
                Dim objData As Object
                objData = Me(dt740_394.DatVarColumn)
                DatVar = GetFieldString(objData, dt740_394.DatVarColumn.ColumnName)
                If Not Object.Equals(Me(dt740_394.DatVarColumn), objData) Then Me(dt740_394.DatVarColumn) = objData
            End Get
            Set(ByVal value As String)
                Dim objData As Object
                objData = Me(dt740_394.DatVarColumn)
                SetField(objData, value, dt740_394.DatVarColumn.ColumnName)
                Me(dt740_394.DatVarColumn) = objData
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Dim objData As Object
                objData = Me(dt740_394.OraVarColumn)
                OraVar = GetFieldString(objData, dt740_394.OraVarColumn.ColumnName)
                If Not Object.Equals(Me(dt740_394.OraVarColumn), objData) Then Me(dt740_394.OraVarColumn) = objData
            End Get
            Set(ByVal value As String)
                Dim objData As Object
                objData = Me(dt740_394.OraVarColumn)
                SetField(objData, value, dt740_394.OraVarColumn.ColumnName)
                Me(dt740_394.OraVarColumn) = objData
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Dim objData As Object
                objData = Me(dt740_394.FlagEditColumn)
                FlagEdit = GetFieldString(objData, dt740_394.FlagEditColumn.ColumnName)
                If Not Object.Equals(Me(dt740_394.FlagEditColumn), objData) Then Me(dt740_394.FlagEditColumn) = objData
            End Get
            Set(ByVal value As String)
                Dim objData As Object
                objData = Me(dt740_394.FlagEditColumn)
                SetField(objData, value, dt740_394.FlagEditColumn.ColumnName)
                Me(dt740_394.FlagEditColumn) = objData
            End Set
        End Property
        ''' <summary>
        ''' ChiavePadreDic is part of the primary key. Changing it on a row that is already in the
        ''' table is checked against the unique key and fails if it creates a duplicate.
        ''' </summary>
        Public Property ChiavePadreDic() As String
            Get
                Dim objData As Object
                objData = Me(dt740_394.ChiavePadreDicColumn)
                ChiavePadreDic = GetFieldString(objData, dt740_394.ChiavePadreDicColumn.ColumnName)
                If Not Object.Equals(Me(dt740_394.ChiavePadreDicColumn), objData) Then Me(dt740_394.ChiavePadreDicColumn) = objData
            End Get
            Set(ByVal value As String)
                Dim objData As Object
                objData = Me(dt740_394.ChiavePadreDicColumn)
                SetField(objData, value, dt740_394.ChiavePadreDicColumn.ColumnName)
                Me(dt740_394.ChiavePadreDicColumn) = objData
            End Set
        End Property
        ''' <summary>
        ''' Key column with MaxLength 3, checked for uniqueness together with the other five key
        ''' columns.
        ''' </summary>
        Public Property ChiavePadreCustom() As String
            Get
                Dim objData As Object
                objData = Me(dt740_394.ChiavePadreCustomColumn)
                ChiavePadreCustom = GetFieldString(objData, dt740_394.ChiavePadreCustomColumn.ColumnName)
                If Not Object.Equals(Me(dt740_394.ChiavePadreCustomColumn), objData) Then Me(dt740_394.ChiavePadreCustomColumn) = objData
            End Get
            Set(ByVal value As String)
                Dim objData As Object
                objData = Me(dt740_394.ChiavePadreCustomColumn)
                SetField(objData, value, dt740_394.ChiavePadreCustomColumn.ColumnName)
                Me(dt740_394.ChiavePadreCustomColumn) = objData
            End Set
        End Property
        Public Property ChiavePadreMov() As String
            Get
                Dim objData As Object
                objData = Me(dt740_394.ChiavePadreMovColumn)
                ChiavePadreMov = GetFieldString(objData, dt740_394.ChiavePadreMovColumn.ColumnName)
                If Not Object.Equals(Me(dt740_394.ChiavePadreMovColumn), objData) Then Me(dt740_394.ChiavePadreMovColumn) = objData
            End Get
            Set(ByVal value As String)
                Dim objData As Object
                objData = Me(dt740_394.ChiavePadreMovColumn)
                SetField(objData, value, dt740_394.ChiavePadreMovColumn.ColumnName)
                Me(dt740_394.ChiavePadreMovColumn) = objData
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Dim objData As Object
                objData = Me(dt740_394.ChiaveCustomColumn)
                ChiaveCustom = GetFieldString(objData, dt740_394.ChiaveCustomColumn.ColumnName)
                If Not Object.Equals(Me(dt740_394.ChiaveCustomColumn), objData) Then Me(dt740_394.ChiaveCustomColumn) = objData
            End Get
            Set(ByVal value As String)
                Dim objData As Object
                objData = Me(dt740_394.ChiaveCustomColumn)
                SetField(objData, value, dt740_394.ChiaveCustomColumn.ColumnName)
                Me(dt740_394.ChiaveCustomColumn) = objData
            End Set
        End Property
        ''' <summary>
        ''' Last of the five Chiave* key columns. Sys_NumArc completes the key.
        ''' </summary>
        Public Property ChiaveMov() As String
            Get
                Dim objData As Object
                objData = Me(dt740_394.ChiaveMovColumn)
                ChiaveMov = GetFieldString(objData, dt740_394.ChiaveMovColumn.ColumnName)
                If Not Object.Equals(Me(dt740_394.ChiaveMovColumn), objData) Then Me(dt740_394.ChiaveMovColumn) = objData
            End Get
            Set(ByVal value As String)
                Dim objData As Object
                objData = Me(dt740_394.ChiaveMovColumn)
                SetField(objData, value, dt740_394.ChiaveMovColumn.ColumnName)
                Me(dt740_394.ChiaveMovColumn) = objData
            End Set
        End Property
        Public Property Calcolo() As Int16
            Get
                Dim objData As Object
                objData = Me(dt740_394.CalcoloColumn)
                Calcolo = GetFieldShort(objData, dt740_394.CalcoloColumn.ColumnName)
                If Not Object.Equals(Me(dt740_394.CalcoloColumn), objData) Then Me(dt740_394.CalcoloColumn) = objData
            End Get
            Set(ByVal value As Int16)
                ' The check looks for the value's text inside "0|1", and the "|" keeps multi-digit
                ' text from matching; for example 1 gives "1", which is found, while 10 gives
                ' "10", which is not. Only 0 and 1 are accepted.
                If Not ("0|1".Contains(value.ToString)) Then
                    ' A rejected value shows a message box and leaves the column unchanged. No
                    ' exception is raised, so callers cannot tell from the call that the value was
                    ' refused.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 740_394", value.ToString))
                Else
                    Dim objData As Object
                    objData = Me(dt740_394.CalcoloColumn)
                    SetField(objData, value, dt740_394.CalcoloColumn.ColumnName)
                    Me(dt740_394.CalcoloColumn) = objData
                End If
            End Set
        End Property
        Public Property DenomDip() As String
            Get
                Dim objData As Object
                objData = Me(dt740_394.DenomDipColumn)
                DenomDip = GetFieldString(objData, dt740_394.DenomDipColumn.ColumnName)
                If Not Object.Equals(Me(dt740_394.DenomDipColumn), objData) Then Me(dt740_394.DenomDipColumn) = objData
            End Get
            Set(ByVal value As String)
                Dim objData As Object
                objData = Me(dt740_394.DenomDipColumn)
                SetField(objData, value, dt740_394.DenomDipColumn.ColumnName)
                Me(dt740_394.DenomDipColumn) = objData
            End Set
        End Property
        Public Property DatPart() As String
            Get
                Dim objData As Object
                objData = Me(dt740_394.DatPartColumn)
                DatPart = GetFieldString(objData, dt740_394.DatPartColumn.ColumnName)
                If Not Object.Equals(Me(dt740_394.DatPartColumn), objData) Then Me(dt740_394.DatPartColumn) = objData
            End Get
            Set(ByVal value As String)
                Dim objData As Object
                objData = Me(dt740_394.DatPartColumn)
                SetField(objData, value, dt740_394.DatPartColumn.ColumnName)
                Me(dt740_394.DatPartColumn) = objData
            End Set
        End Property
        Public Property DatArr() As String
            Get
                Dim objData As Object
                objData = Me(dt740_394.DatArrColumn)
                DatArr = GetFieldString(objData, dt740_394.DatArrColumn.ColumnName)
                If Not Object.Equals(Me(dt740_394.DatArrColumn), objData) Then Me(dt740_394.DatArrColumn) = objData
            End Get
            Set(ByVal value As String)
                Dim objData As Object
                objData = Me(dt740_394.DatArrColumn)
                SetField(objData, value, dt740_394.DatArrColumn.ColumnName)
                Me(dt740_394.DatArrColumn) = objData
            End Set
        End Property
        ''' <summary>
        ''' No range check here, unlike Calcolo and Tipo. Any Int16 value goes to SetField.
        ''' </summary>
        Public Property NumGG() As Int16
            Get
                Dim objData As Object
                objData = Me(dt740_394.NumGGColumn)
                NumGG = GetFieldShort(objData, dt740_394.NumGGColumn.ColumnName)
                If Not Object.Equals(Me(dt740_394.NumGGColumn), objData) Then Me(dt740_394.NumGGColumn) = objData
            End Get
            Set(ByVal value As Int16)
                Dim objData As Object
                objData = Me(dt740_394.NumGGColumn)
                SetField(objData, value, dt740_394.NumGGColumn.ColumnName)
                Me(dt740_394.NumGGColumn) = objData
            End Set
        End Property
        Public Property EstremiDoc() As String
            Get
                Dim objData As Object
                objData = Me(dt740_394.EstremiDocColumn)
                EstremiDoc = GetFieldString(objData, dt740_394.EstremiDocColumn.ColumnName)
                If Not Object.Equals(Me(dt740_394.EstremiDocColumn), objData) Then Me(dt740_394.EstremiDocColumn) = objData
            End Get
            Set(ByVal value As String)
                Dim objData As Object
                objData = Me(dt740_394.EstremiDocColumn)
                SetField(objData, value, dt740_394.EstremiDocColumn.ColumnName)
                Me(dt740_394.EstremiDocColumn) = objData
            End Set
        End Property
        Public Property DenomCli() As String
            Get
                Dim objData As Object
                objData = Me(dt740_394.DenomCliColumn)
                DenomCli = GetFieldString(objData, dt740_394.DenomCliColumn.ColumnName)
                If Not Object.Equals(Me(dt740_394.DenomCliColumn), objData) Then Me(dt740_394.DenomCliColumn) = objData
            End Get
            Set(ByVal value As String)
                Dim objData As Object
                objData = Me(dt740_394.DenomCliColumn)
                SetField(objData, value, dt740_394.DenomCliColumn.ColumnName)
                Me(dt740_394.DenomCliColumn) = objData
            End Set
        End Property
        Public Property CodComDest() As String
            Get
                Dim objData As Object
                objData = Me(dt740_394.CodComDestColumn)
                CodComDest = GetFieldString(objData, dt740_394.CodComDestColumn.ColumnName)
                If Not Object.Equals(Me(dt740_394.CodComDestColumn), objData) Then Me(dt740_394.CodComDestColumn) = objData
            End Get
            Set(ByVal value As String)
                Dim objData As Object
                objData = Me(dt740_394.CodComDestColumn)
                SetField(objData, value, dt740_394.CodComDestColumn.ColumnName)
                Me(dt740_394.CodComDestColumn) = objData
            End Set
        End Property
        Public Property ComDest() As String
            Get
                Dim objData As Object
                objData = Me(dt740_394.ComDestColumn)
                ComDest = GetFieldString(objData, dt740_394.ComDestColumn.ColumnName)
                If Not Object.Equals(Me(dt740_394.ComDestColumn), objData) Then Me(dt740_394.ComDestColumn) = objData
            End Get
            Set(ByVal value As String)
                Dim objData As Object
                objData = Me(dt740_394.ComDestColumn)
                SetField(objData, value, dt740_394.ComDestColumn.ColumnName)
                Me(dt740_394.ComDestColumn) = objData
            End Set
        End Property
        Public Property ProDest() As String
            Get
                Dim objData As Object
                objData = Me(dt740_394.ProDestColumn)
                ProDest = GetFieldString(objData, dt740_394.ProDestColumn.ColumnName)
                If Not Object.Equals(Me(dt740_394.ProDestColumn), objData) Then Me(dt740_394.ProDestColumn) = objData
            End Get
            Set(ByVal value As String)
                Dim objData As Object
                objData = Me(dt740_394.ProDestColumn)
                SetField(objData, value, dt740_394.ProDestColumn.ColumnName)
                Me(dt740_394.ProDestColumn) = objData
            End Set
        End Property
        Public Property CapDest() As String
            Get
                Dim objData As Object
                objData = Me(dt740_394.CapDestColumn)
                CapDest = GetFieldString(objData, dt740_394.CapDestColumn.ColumnName)
                If Not Object.Equals(Me(dt740_394.CapDestColumn), objData) Then Me(dt740_394.CapDestColumn) = objData
            End Get
            Set(ByVal value As String)
                Dim objData As Object
                objData = Me(dt740_394.CapDestColumn)
                SetField(objData, value, dt740_394.CapDestColumn.ColumnName)
                Me(dt740_394.CapDestColumn) = objData
            End Set
        End Property
        Public Property IndDest() As String
            Get
                Dim objData As Object
                objData = Me(dt740_394.IndDestColumn)
                IndDest = GetFieldString(objData, dt740_394.IndDestColumn.ColumnName)
                If Not Object.Equals(Me(dt740_394.IndDestColumn), objData) Then Me(dt740_394.IndDestColumn) = objData
            End Get
            Set(ByVal value As String)
                Dim objData As Object
                objData = Me(dt740_394.IndDestColumn)
                SetField(objData, value, dt740_394.IndDestColumn.ColumnName)
                Me(dt740_394.IndDestColumn) = objData
            End Set
        End Property
        ''' <summary>
        ''' Read through GetFieldShort like the other Int16 columns.
        ''' </summary>
        Public Property Tipo() As Int16
            Get
                Dim objData As Object
                objData = Me(dt740_394.TipoColumn)
                Tipo = GetFieldShort(objData, dt740_394.TipoColumn.ColumnName)
                If Not Object.Equals(Me(dt740_394.TipoColumn), objData) Then Me(dt740_394.TipoColumn) = objData
            End Get
            Set(ByVal value As Int16)
                ' Same substring check against "0|1|2", which accepts only 0, 1 and 2. For
                ' example, 3 gives "3", which is not found, so the message is shown and the stored
                ' value stays as it was.
                If Not ("0|1|2".Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Tipo della tabella 740_394", value.ToString))
                Else
                    Dim objData As Object
                    objData = Me(dt740_394.TipoColumn)
                    SetField(objData, value, dt740_394.TipoColumn.ColumnName)
                    Me(dt740_394.TipoColumn) = objData
                End If
            End Set
        End Property
        ''' <summary>
        ''' Int16 column with no value check in its setter.
        ''' </summary>
        Public Property Provenienza() As Int16
            Get
                Dim objData As Object
                objData = Me(dt740_394.ProvenienzaColumn)
                Provenienza = GetFieldShort(objData, dt740_394.ProvenienzaColumn.ColumnName)
                If Not Object.Equals(Me(dt740_394.ProvenienzaColumn), objData) Then Me(dt740_394.ProvenienzaColumn) = objData
            End Get
            Set(ByVal value As Int16)
                Dim objData As Object
                objData = Me(dt740_394.ProvenienzaColumn)
                SetField(objData, value, dt740_394.ProvenienzaColumn.ColumnName)
                Me(dt740_394.ProvenienzaColumn) = objData
            End Set
        End Property
        ''' <summary>
        ''' Sixth primary-key column (MaxLength 3). It takes part in both FindByKey and the
        ''' uniqueness check.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Dim objData As Object
                objData = Me(dt740_394.Sys_NumArcColumn)
                Sys_NumArc = GetFieldString(objData, dt740_394.Sys_NumArcColumn.ColumnName)
                If Not Object.Equals(Me(dt740_394.Sys_NumArcColumn), objData) Then Me(dt740_394.Sys_NumArcColumn) = objData
            End Get
            Set(ByVal value As String)
                Dim objData As Object
                objData = Me(dt740_394.Sys_NumArcColumn)
                SetField(objData, value, dt740_394.Sys_NumArcColumn.ColumnName)
                Me(dt740_394.Sys_NumArcColumn) = objData
            End Set
        End Property
        ''' <summary>
        ''' Sys_Identity is auto-filled on new rows, but this setter can still overwrite it with any
        ''' value that SetField leaves.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Dim objData As Object
                objData = Me(dt740_394.Sys_IdentityColumn)
                Sys_Identity = GetFieldInt(objData, dt740_394.Sys_IdentityColumn.ColumnName)
                If Not Object.Equals(Me(dt740_394.Sys_IdentityColumn), objData) Then Me(dt740_394.Sys_IdentityColumn) = objData
            End Get
            Set(ByVal value As Integer)
                Dim objData As Object
                objData = Me(dt740_394.Sys_IdentityColumn)
                SetField(objData, value, dt740_394.Sys_IdentityColumn.ColumnName)
                Me(dt740_394.Sys_IdentityColumn) = objData
            End Set
        End Property
        ''' <summary>
        ''' Sys_NumDic is non-null and has no default, so this setter must run before the row is
        ''' added to the table.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Dim objData As Object
                objData = Me(dt740_394.Sys_NumDicColumn)
                Sys_NumDic = GetFieldInt(objData, dt740_394.Sys_NumDicColumn.ColumnName)
                If Not Object.Equals(Me(dt740_394.Sys_NumDicColumn), objData) Then Me(dt740_394.Sys_NumDicColumn) = objData
            End Get
            Set(ByVal value As Integer)
                Dim objData As Object
                objData = Me(dt740_394.Sys_NumDicColumn)
                SetField(objData, value, dt740_394.Sys_NumDicColumn.ColumnName)
                Me(dt740_394.Sys_NumDicColumn) = objData
            End Set
        End Property

    End Class

End Class
