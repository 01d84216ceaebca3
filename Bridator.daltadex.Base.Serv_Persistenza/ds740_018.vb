' Holds one table, named 740_018, as a typed DataSet whose columns, composite key and allowed
' values are fixed in code. The outer dataset builds or rebuilds that table and caches it in a
' field. The nested table class creates its columns in InitClass and caches them in fields, which
' InitVars rebinds by column name after cloning or deserialization. The nested row class exposes
' each column as a typed property that reads and writes through DataRowBase helpers. Several
' setters accept only values from a fixed list; any other value gets a message box and leaves the
' cell unchanged.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports Resources = System.Resources
Imports IO = System.IO


''' <summary>
''' DebuggerStepThrough makes the debugger step over this class and its nested classes. Serializable
''' works together with the protected constructor below, which rebuilds the dataset from an
''' XmlSchema entry plus the serialized data.
''' </summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_018
    Inherits DataSetBase

    ''' <summary>
    ''' This cached reference to the single typed table is what the _740_018 property returns. It is
    ''' set by InitClass on normal construction and by InitVars after deserialization or Clone. If
    ''' it is not rebound, it can point to a table that is no longer in Me.Tables.
    ''' </summary>
    Private dt740_018 As _740_018DataTable

    ''' <summary>
    ''' Normal construction: the base constructor runs first, then InitClass adds a fresh typed
    ''' table with all its columns and the composite key.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. With a schema string it rebuilds the typed table from that
    ''' schema. Without one it falls back to InitClass. In both cases GetSerializationData then
    ''' loads the serialized content, so the table must already exist under the name 740_018 when
    ''' that call runs.
    ''' </summary>
    Protected Sub New(info As SerializationInfo, context As StreamingContext)

        ' GetValue throws SerializationException when the info has no XmlSchema entry, so that
        ' entry must be present.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)

        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ' The schema is read into a plain scratch DataSet first. The typed table can then be
            ' created separately and given the schema's columns through Merge.
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("740_018")) Is Nothing) Then
                ' The typed table is added under the same name before Merge. Merge then fills this
                ' typed instance instead of adding a plain DataTable. This typed table skips
                ' InitClass, so its columns come only from the schema.
                Me.Tables.Add(New _740_018DataTable(ds.Tables("740_018")))
            End If
            ' Name and constraint enforcement come from the schema, not from the values InitClass
            ' would set.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add makes Merge copy the schema's columns and constraints into
            ' the target tables. False keeps existing changes in the target.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars has to run after Merge, because only then do the typed table's columns
            ' exist for it to look up by name.
            Me.InitVars()
        Else
            ' Without a schema the dataset is built exactly as in the parameterless constructor,
            ' and the serialized data is loaded into that layout.
            Me.InitClass()
        End If

        ' GetSerializationData is the DataSet method that reads the serialized rows from info into
        ' the tables that now exist.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table field by name. If no table named 740_018 exists, the field becomes
    ''' Nothing and the column fields are left alone. If a table of that name is not the typed
    ''' class, CType throws InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt740_018 = CType(Me.Tables("740_018"), _740_018DataTable)
        If (Not (Me.dt740_018) Is Nothing) Then
            Me.dt740_018.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the dataset from scratch: it sets the name, turns on constraint enforcement and adds
    ''' one typed table whose own InitClass runs inside its constructor.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_018"
        ' With enforcement on, a duplicate composite key or a null in a non-null column is
        ' rejected as soon as a row is added or changed, instead of at a later check.
        Me.EnforceConstraints = True

        Me.dt740_018 = New _740_018DataTable()
        Me.Tables.Add(Me.dt740_018)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection out of designer serialization. The table is
    ''' recreated by InitClass or by the deserialization constructor.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Relations are excluded the same way. No relations are defined in this class.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Goes through Me.Tables in order and returns the first table whose runtime type is exactly
    ''' objtype. A subclass of objtype does not match. With no match the result is Nothing. A
    ''' matching table that does not derive from DataTableBase makes DirectCast throw
    ''' InvalidCastException.
    ''' </summary>
    Public Overloads Function GetTabellaByType(objtype As System.Type) As DataTableBase

        Dim dt As DataTable
        For Each dt In Me.Tables
            If Object.Equals(dt.GetType(), objtype) Then
                Return DirectCast(dt, DataTableBase)
            End If
        Next

        Return Nothing

    End Function

    ''' <summary>
    ''' Returns the cached field, not a lookup in Me.Tables. It can be Nothing after deserialization
    ''' from a schema that had no 740_018 table.
    ''' </summary>
    Public ReadOnly Property _740_018() As _740_018DataTable
        Get
            Return Me.dt740_018
        End Get
    End Property

    ''' <summary>
    ''' MyBase.Clone copies the structure but not the rows. InitVars then points the cached table
    ''' field, and through it the column fields, at the clone's own table. Without this step,
    ''' cln._740_018 could refer to a table that is not in cln.Tables.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_018 = CType(MyBase.Clone(), ds740_018)
        cln.InitVars()
        Return cln
    End Function


    ''' <summary>
    ''' Typed table for 740_018. The typed columns are cached in fields, rows come out as
    ''' _740_018Row through NewRowFromBuilder, and Find works through the five-column primary key
    ''' added in InitClass. Implementing IEnumerable makes For Each over the table walk its Rows.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_018DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' These column fields are filled by InitClass on normal construction and by InitVars
        ''' otherwise. Each row property reads its column through them, so a field left Nothing
        ''' makes the matching row property fail.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcProvenienza As DataColumn
        Private dcCalcolo As DataColumn
        Private dcCodice As DataColumn
        Private dcAnno As DataColumn
        Private dcCasiPar As DataColumn
        Private dcRidRateMan As DataColumn
        Private dcBar110 As DataColumn
        Private dcOpzione As DataColumn
        Private dcNumRataMan As DataColumn
        Private dcTotaleSpesa As DataColumn
        Private dcAliquota As DataColumn
        Private dcImportoMan As DataColumn
        Private dcImportoCalc As DataColumn
        Private dcMaggSisma As DataColumn
        Private dcRataMan As DataColumn
        Private dcCopyTipo As DataColumn
        Private dcProCodFis As DataColumn
        Private dcProStato As DataColumn
        Private dcPIV_NonRiportare As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Standard constructor: the table name is fixed, the columns and key are built, and the
        ''' base settings are assigned. The same settings are repeated in the other constructor, so
        ''' a change to one must be made to both.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_018")
            Me.InitClass()
            ' These base properties are plain assignments here. Their effect is decided by
            ' DataTableBase and is the same for both constructors.
            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Used when rebuilding from a schema. Only the name of the given table is taken, not its
        ''' columns. InitClass is not called, so the column fields stay Nothing until columns have
        ''' been added (for example by Merge) and InitVars has run.
        ''' </summary>
        Friend Sub New(table As DataTable)
            MyBase.New(table.TableName)
            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Binds each column field by name through the Columns indexer. That indexer returns
        ''' Nothing for a missing name, so a schema without one of these columns leaves that field
        ''' Nothing and does not raise an error here.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcProvenienza = MyBase.Columns("Provenienza")
            Me.dcCalcolo = MyBase.Columns("Calcolo")
            Me.dcCodice = MyBase.Columns("Codice")
            Me.dcAnno = MyBase.Columns("Anno")
            Me.dcCasiPar = MyBase.Columns("CasiPar")
            Me.dcRidRateMan = MyBase.Columns("RidRateMan")
            Me.dcBar110 = MyBase.Columns("Bar110")
            Me.dcOpzione = MyBase.Columns("Opzione")
            Me.dcNumRataMan = MyBase.Columns("NumRataMan")
            Me.dcTotaleSpesa = MyBase.Columns("TotaleSpesa")
            Me.dcAliquota = MyBase.Columns("Aliquota")
            Me.dcImportoMan = MyBase.Columns("ImportoMan")
            Me.dcImportoCalc = MyBase.Columns("ImportoCalc")
            Me.dcMaggSisma = MyBase.Columns("MaggSisma")
            Me.dcRataMan = MyBase.Columns("RataMan")
            Me.dcCopyTipo = MyBase.Columns("CopyTipo")
            Me.dcProCodFis = MyBase.Columns("ProCodFis")
            Me.dcProStato = MyBase.Columns("ProStato")
            Me.dcPIV_NonRiportare = MyBase.Columns("PIV_NonRiportare")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Creates the columns in a fixed order, sets each one's type, length limit and null rule,
        ''' and then adds the composite key. Every column is mapped as an XML element.
        ''' </summary>
        Private Sub InitClass()
            ' For String columns, MaxLength limits the stored text. Assigning a longer string, for
            ' example "AB" to FLAG with MaxLength 1, throws ArgumentException.
            Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property marks only the three Chiave columns. The unique key added
            ' at the end also covers Sys_NumArc and Sys_Identity.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            ' The Short, Decimal and Long columns have no default and no length limit, and they
            ' accept nulls. A new row holds DBNull in them until a value is set.
            Me.dcProvenienza = New DataColumn("Provenienza", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcProvenienza)
            Me.dcCalcolo = New DataColumn("Calcolo", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcolo)
            Me.dcCodice = New DataColumn("Codice", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCodice)
            Me.dcAnno = New DataColumn("Anno", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnno.MaxLength = 4
            MyBase.Columns.Add(Me.dcAnno)
            Me.dcCasiPar = New DataColumn("CasiPar", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCasiPar)
            Me.dcRidRateMan = New DataColumn("RidRateMan", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRidRateMan)
            Me.dcBar110 = New DataColumn("Bar110", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcBar110)
            Me.dcOpzione = New DataColumn("Opzione", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOpzione.MaxLength = 1
            MyBase.Columns.Add(Me.dcOpzione)
            Me.dcNumRataMan = New DataColumn("NumRataMan", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumRataMan)
            ' Decimal columns keep the exact value written to them. Reading goes through
            ' GetFieldDec in the row class.
            Me.dcTotaleSpesa = New DataColumn("TotaleSpesa", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTotaleSpesa)
            Me.dcAliquota = New DataColumn("Aliquota", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAliquota)
            ' Long columns are read through GetFieldlong. Each has an overload that forwards a
            ' bolNegative flag.
            Me.dcImportoMan = New DataColumn("ImportoMan", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImportoMan)
            Me.dcImportoCalc = New DataColumn("ImportoCalc", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImportoCalc)
            Me.dcMaggSisma = New DataColumn("MaggSisma", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMaggSisma.MaxLength = 1
            MyBase.Columns.Add(Me.dcMaggSisma)
            Me.dcRataMan = New DataColumn("RataMan", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRataMan)
            Me.dcCopyTipo = New DataColumn("CopyTipo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCopyTipo.MaxLength = 1
            MyBase.Columns.Add(Me.dcCopyTipo)
            Me.dcProCodFis = New DataColumn("ProCodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcProCodFis.MaxLength = 11
            MyBase.Columns.Add(Me.dcProCodFis)
            Me.dcProStato = New DataColumn("ProStato", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcProStato)
            Me.dcPIV_NonRiportare = New DataColumn("PIV_NonRiportare", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcPIV_NonRiportare.MaxLength = 1
            MyBase.Columns.Add(Me.dcPIV_NonRiportare)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            ' Auto-increment gives each new row the next local number, starting at 1 and going up
            ' by 1. A table that already holds rows 1 to 3 gives the next NewRow 4. Because of
            ' this, two new rows differ in the key even when the other four key columns are equal.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            ' This column is non-null and has no default, so Add_740_018Row on a row whose
            ' Sys_NumDic was never set throws NoNullAllowedException.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' True makes this unique constraint the table's primary key. ADO.NET then sets
            ' AllowDBNull False on all five columns, and Rows.Find uses these columns in this
            ' order. A second row with the same five values throws ConstraintException while
            ' constraints are enforced.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_018", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
        End Sub

        ''' <summary>
        ''' Each ...Column property returns the field cached by InitClass or InitVars. It is Nothing
        ''' until one of them has bound it.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property


        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property


        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property


        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property


        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property


        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property


        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property


        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return Me.dcProvenienza
            End Get
        End Property


        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return Me.dcCalcolo
            End Get
        End Property


        Public ReadOnly Property CodiceColumn() As DataColumn
            Get
                Return Me.dcCodice
            End Get
        End Property


        Public ReadOnly Property AnnoColumn() As DataColumn
            Get
                Return Me.dcAnno
            End Get
        End Property


        Public ReadOnly Property CasiParColumn() As DataColumn
            Get
                Return Me.dcCasiPar
            End Get
        End Property


        Public ReadOnly Property RidRateManColumn() As DataColumn
            Get
                Return Me.dcRidRateMan
            End Get
        End Property


        Public ReadOnly Property Bar110Column() As DataColumn
            Get
                Return Me.dcBar110
            End Get
        End Property


        Public ReadOnly Property OpzioneColumn() As DataColumn
            Get
                Return Me.dcOpzione
            End Get
        End Property


        Public ReadOnly Property NumRataManColumn() As DataColumn
            Get
                Return Me.dcNumRataMan
            End Get
        End Property


        Public ReadOnly Property TotaleSpesaColumn() As DataColumn
            Get
                Return Me.dcTotaleSpesa
            End Get
        End Property


        Public ReadOnly Property AliquotaColumn() As DataColumn
            Get
                Return Me.dcAliquota
            End Get
        End Property


        Public ReadOnly Property ImportoManColumn() As DataColumn
            Get
                Return Me.dcImportoMan
            End Get
        End Property


        Public ReadOnly Property ImportoCalcColumn() As DataColumn
            Get
                Return Me.dcImportoCalc
            End Get
        End Property


        Public ReadOnly Property MaggSismaColumn() As DataColumn
            Get
                Return Me.dcMaggSisma
            End Get
        End Property


        Public ReadOnly Property RataManColumn() As DataColumn
            Get
                Return Me.dcRataMan
            End Get
        End Property


        Public ReadOnly Property CopyTipoColumn() As DataColumn
            Get
                Return Me.dcCopyTipo
            End Get
        End Property


        Public ReadOnly Property ProCodFisColumn() As DataColumn
            Get
                Return Me.dcProCodFis
            End Get
        End Property


        Public ReadOnly Property ProStatoColumn() As DataColumn
            Get
                Return Me.dcProStato
            End Get
        End Property


        Public ReadOnly Property PIV_NonRiportareColumn() As DataColumn
            Get
                Return Me.dcPIV_NonRiportare
            End Get
        End Property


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


        ''' <summary>
        ''' Rows.Count also counts rows that are marked Deleted but not yet accepted, so Count can
        ''' be greater than the number of rows whose properties can still be read.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property


        ''' <summary>
        ''' Casts the row at that position to the typed row. An index outside 0 to Count-1 throws
        ''' from the Rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(index As Integer) As _740_018Row
            Get
                Return CType(Me.Rows(index), _740_018Row)
            End Get
        End Property

        ''' <summary>
        ''' MyBase.Clone copies the columns and constraints but no rows. InitVars then rebinds the
        ''' cached column fields by name to the clone's own columns, so the clone's rows do not read
        ''' columns of the source table.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_018DataTable = CType(MyBase.Clone(), _740_018DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow builds the row through NewRowFromBuilder, so the cast to the typed row always
        ''' holds. The row is not in the table yet, but it already has its Sys_Identity number. Key
        ''' columns and Sys_NumDic must be set before Add_740_018Row.
        ''' </summary>
        Public Function New_740_018Row() As _740_018Row
            Return DirectCast(Me.NewRow(), _740_018Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection outright, unlike calling Delete on the
        ''' row, so no row in Deleted state is left behind for change tracking. Removing a row that
        ''' is not in the table throws from the Rows collection.
        ''' </summary>
        Public Sub Remove_740_018Row(row As _740_018Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the null rules and the composite key. A row with a null key column or
        ''' Sys_NumDic, or a key already held by another row, throws and is not added.
        ''' </summary>
        Public Sub Add_740_018Row(row As _740_018Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates Rows, including rows marked Deleted. The existing getter comment notes that
        ''' such rows throw when their properties are read.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' DataTable calls this whenever it creates a row, including NewRow, Clone and Merge, so
        ''' every row of this table is a _740_018Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(builder As DataRowBuilder) As DataRow
            Return New _740_018Row(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which row class this table produces, so the rows it builds internally
        ''' match the NewRowFromBuilder result.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_018Row)
        End Function

        ''' <summary>
        ''' The arguments must follow the key's column order: three Chiave values, then Sys_NumArc,
        ''' then Sys_Identity. Find returns Nothing when no row matches, and the DirectCast passes
        ''' Nothing through. If the table has no primary key, Find throws
        ''' MissingPrimaryKeyException.
        ''' </summary>
        Public Overloads Function FindByKey(ChiavePadreDic As String, ChiavePadreCustom As String, ChiaveCustom As String, Sys_NumArc As String, Sys_Identity As Integer) As _740_018Row
            Return DirectCast(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_018Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row for 740_018. Every property reads or writes one column through the cached table's
    ''' column fields and a DataRowBase helper. Some setters check the value against a fixed list
    ''' before writing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_018Row
        Inherits DataRowBase

        ''' <summary>
        ''' The owning table, cached once in the constructor so each property can reach its column
        ''' fields without casting Me.Table again.
        ''' </summary>
        Private dt740_018 As _740_018DataTable

        ''' <summary>
        ''' The builder ties the row to its table before the cast runs. The cast succeeds because
        ''' this constructor is called from the typed table's NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_018 = CType(Me.Table, _740_018DataTable)
        End Sub

        ''' <summary>
        ''' Getter pattern used by every property: the cell is read, passed to the base helper, and
        ''' objResult is written back to the cell only if it no longer matches it. A plain read
        ''' therefore leaves the row alone, and a row in Deleted state throws on first access.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.FLAGColumn)
                Dim ReturnValue As String
                ReturnValue = MyBase.GetFieldString(objResult, Me.dt740_018.FLAGColumn.ColumnName)

                If Not Object.Equals(MyBase.Item(Me.dt740_018.FLAGColumn), objResult) Then MyBase.Item(Me.dt740_018.FLAGColumn) = objResult
                Return ReturnValue
            End Get
            Set(Value As String)
                ' Setter pattern used by every property: the current cell is read, SetField
                ' receives it with the new Value and the column name, and whatever objResult then
                ' holds is written back. The stored value is therefore decided by SetField and not
                ' by Value directly.
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.FLAGColumn)
                MyBase.SetField(objResult, Value, Me.dt740_018.FLAGColumn.ColumnName)

                ' This write always happens, even when the value is unchanged. On a row that is
                ' already in the table, it can therefore move the row's state to Modified.
                MyBase.Item(Me.dt740_018.FLAGColumn) = objResult
            End Set
        End Property


        Public Property DatVar() As String
            Get
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.DatVarColumn)
                Dim ReturnValue As String
                ReturnValue = MyBase.GetFieldString(objResult, Me.dt740_018.DatVarColumn.ColumnName)

                If Not Object.Equals(MyBase.Item(Me.dt740_018.DatVarColumn), objResult) Then MyBase.Item(Me.dt740_018.DatVarColumn) = objResult
                Return ReturnValue
            End Get
            Set(Value As String)
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.DatVarColumn)
                ' DatVar has MaxLength 6, so the final assignment throws ArgumentException if
                ' SetField leaves a longer string in objResult.
                MyBase.SetField(objResult, Value, Me.dt740_018.DatVarColumn.ColumnName)

                MyBase.Item(Me.dt740_018.DatVarColumn) = objResult
            End Set
        End Property


        Public Property OraVar() As String
            Get
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.OraVarColumn)
                Dim ReturnValue As String
                ReturnValue = MyBase.GetFieldString(objResult, Me.dt740_018.OraVarColumn.ColumnName)

                If Not Object.Equals(MyBase.Item(Me.dt740_018.OraVarColumn), objResult) Then MyBase.Item(Me.dt740_018.OraVarColumn) = objResult
                Return ReturnValue
            End Get
            Set(Value As String)
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.OraVarColumn)
                ' OraVar has MaxLength 4. The same rule applies: a longer string in objResult
                ' makes the write back throw.
                MyBase.SetField(objResult, Value, Me.dt740_018.OraVarColumn.ColumnName)

                MyBase.Item(Me.dt740_018.OraVarColumn) = objResult
            End Set
        End Property


        Public Property FlagEdit() As String
            Get
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.FlagEditColumn)
                Dim ReturnValue As String
                ReturnValue = MyBase.GetFieldString(objResult, Me.dt740_018.FlagEditColumn.ColumnName)

                If Not Object.Equals(MyBase.Item(Me.dt740_018.FlagEditColumn), objResult) Then MyBase.Item(Me.dt740_018.FlagEditColumn) = objResult
                Return ReturnValue
            End Get
            Set(Value As String)
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.FlagEditColumn)
                MyBase.SetField(objResult, Value, Me.dt740_018.FlagEditColumn.ColumnName)

                MyBase.Item(Me.dt740_018.FlagEditColumn) = objResult
            End Set
        End Property


        Public Property ChiavePadreDic() As String
            Get
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.ChiavePadreDicColumn)
                Dim ReturnValue As String
                ReturnValue = MyBase.GetFieldString(objResult, Me.dt740_018.ChiavePadreDicColumn.ColumnName)

                If Not Object.Equals(MyBase.Item(Me.dt740_018.ChiavePadreDicColumn), objResult) Then MyBase.Item(Me.dt740_018.ChiavePadreDicColumn) = objResult
                Return ReturnValue
            End Get
            Set(Value As String)
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.ChiavePadreDicColumn)
                ' ChiavePadreDic is part of the primary key and has MaxLength 4. On a row already
                ' in the table, a change that duplicates another row's five key values throws
                ' ConstraintException during this write.
                MyBase.SetField(objResult, Value, Me.dt740_018.ChiavePadreDicColumn.ColumnName)

                MyBase.Item(Me.dt740_018.ChiavePadreDicColumn) = objResult
            End Set
        End Property


        Public Property ChiavePadreCustom() As String
            Get
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.ChiavePadreCustomColumn)
                Dim ReturnValue As String
                ReturnValue = MyBase.GetFieldString(objResult, Me.dt740_018.ChiavePadreCustomColumn.ColumnName)

                If Not Object.Equals(MyBase.Item(Me.dt740_018.ChiavePadreCustomColumn), objResult) Then MyBase.Item(Me.dt740_018.ChiavePadreCustomColumn) = objResult
                Return ReturnValue
            End Get
            Set(Value As String)
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.ChiavePadreCustomColumn)
                MyBase.SetField(objResult, Value, Me.dt740_018.ChiavePadreCustomColumn.ColumnName)

                MyBase.Item(Me.dt740_018.ChiavePadreCustomColumn) = objResult
            End Set
        End Property


        Public Property ChiaveCustom() As String
            Get
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.ChiaveCustomColumn)
                Dim ReturnValue As String
                ReturnValue = MyBase.GetFieldString(objResult, Me.dt740_018.ChiaveCustomColumn.ColumnName)

                If Not Object.Equals(MyBase.Item(Me.dt740_018.ChiaveCustomColumn), objResult) Then MyBase.Item(Me.dt740_018.ChiaveCustomColumn) = objResult
                Return ReturnValue
            End Get
            Set(Value As String)
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.ChiaveCustomColumn)
                MyBase.SetField(objResult, Value, Me.dt740_018.ChiaveCustomColumn.ColumnName)

                MyBase.Item(Me.dt740_018.ChiaveCustomColumn) = objResult
            End Set
        End Property


        Public Property Provenienza() As Short
            Get
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.ProvenienzaColumn)
                Dim ReturnValue As Short
                ReturnValue = MyBase.GetFieldShort(objResult, Me.dt740_018.ProvenienzaColumn.ColumnName)

                If Not Object.Equals(MyBase.Item(Me.dt740_018.ProvenienzaColumn), objResult) Then MyBase.Item(Me.dt740_018.ProvenienzaColumn) = objResult
                Return ReturnValue
            End Get
            Set(Value As Short)
                ' Contains is a text search in the pipe-joined list. Value 1 gives "1", which is
                ' found. Value 2 gives "2", which is not found, so a message box is shown and the
                ' setter returns before the cell is read or written. The caller gets no exception.
                If "0|1".Contains(Value.ToString()) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Provenienza della tabella 740_018", Value.ToString()))
                    Return
                End If
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.ProvenienzaColumn)
                MyBase.SetField(objResult, Value, Me.dt740_018.ProvenienzaColumn.ColumnName)

                MyBase.Item(Me.dt740_018.ProvenienzaColumn) = objResult
            End Set
        End Property


        Public Property Calcolo() As Short
            Get
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.CalcoloColumn)
                Dim ReturnValue As Short
                ReturnValue = MyBase.GetFieldShort(objResult, Me.dt740_018.CalcoloColumn.ColumnName)

                If Not Object.Equals(MyBase.Item(Me.dt740_018.CalcoloColumn), objResult) Then MyBase.Item(Me.dt740_018.CalcoloColumn) = objResult
                Return ReturnValue
            End Get
            Set(Value As Short)
                ' Same text-search check as Provenienza: 0 and 1 pass, any other number, including
                ' a negative one, shows the message box and changes nothing.
                If "0|1".Contains(Value.ToString()) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 740_018", Value.ToString()))
                    Return
                End If
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.CalcoloColumn)
                MyBase.SetField(objResult, Value, Me.dt740_018.CalcoloColumn.ColumnName)

                MyBase.Item(Me.dt740_018.CalcoloColumn) = objResult
            End Set
        End Property


        Public Property Codice() As Short
            Get
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.CodiceColumn)
                Dim ReturnValue As Short
                ReturnValue = MyBase.GetFieldShort(objResult, Me.dt740_018.CodiceColumn.ColumnName)

                If Not Object.Equals(MyBase.Item(Me.dt740_018.CodiceColumn), objResult) Then MyBase.Item(Me.dt740_018.CodiceColumn) = objResult
                Return ReturnValue
            End Get
            Set(Value As Short)
                ' The search runs on the whole pipe-joined text. 16 passes because "16" appears
                ' between pipes. 17 is rejected because "17" appears nowhere in the text. A
                ' rejected value leaves the cell unchanged.
                If "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|30|31|32|33".Contains(Value.ToString()) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Codice della tabella 740_018", Value.ToString()))
                    Return
                End If
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.CodiceColumn)
                MyBase.SetField(objResult, Value, Me.dt740_018.CodiceColumn.ColumnName)

                MyBase.Item(Me.dt740_018.CodiceColumn) = objResult
            End Set
        End Property


        Public Property Anno() As String
            Get
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.AnnoColumn)
                Dim ReturnValue As String
                ReturnValue = MyBase.GetFieldString(objResult, Me.dt740_018.AnnoColumn.ColumnName)

                If Not Object.Equals(MyBase.Item(Me.dt740_018.AnnoColumn), objResult) Then MyBase.Item(Me.dt740_018.AnnoColumn) = objResult
                Return ReturnValue
            End Get
            Set(Value As String)
                ' The first entry is four spaces, which fits MaxLength 4 for a blank year. A
                ' Nothing value skips the check and is stored, which clears the column.
                If Value <> "" AndAlso Array.IndexOf("    |2008|2015|2016|2017|2018|2019|2020|2021|2022|2023|2024".Split("|"c), Value) < 0 Then
                    ' Only a non-empty value outside the list reaches this line, so the message
                    ' shows the exact text that was rejected.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Anno della tabella 740_018", Value.ToString()))
                    Return
                End If
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.AnnoColumn)
                MyBase.SetField(objResult, Value, Me.dt740_018.AnnoColumn.ColumnName)

                MyBase.Item(Me.dt740_018.AnnoColumn) = objResult
            End Set
        End Property


        Public Property CasiPar() As Short
            Get
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.CasiParColumn)
                Dim ReturnValue As Short
                ReturnValue = MyBase.GetFieldShort(objResult, Me.dt740_018.CasiParColumn.ColumnName)

                If Not Object.Equals(MyBase.Item(Me.dt740_018.CasiParColumn), objResult) Then MyBase.Item(Me.dt740_018.CasiParColumn) = objResult
                Return ReturnValue
            End Get
            Set(Value As Short)
                ' 0 to 3 pass the text search. Any other value, for example 4, is reported with a
                ' message box and the setter returns without writing.
                If "0|1|2|3".Contains(Value.ToString()) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CasiPar della tabella 740_018", Value.ToString()))
                    Return
                End If
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.CasiParColumn)
                MyBase.SetField(objResult, Value, Me.dt740_018.CasiParColumn.ColumnName)

                MyBase.Item(Me.dt740_018.CasiParColumn) = objResult
            End Set
        End Property


        Public Property RidRateMan() As Short
            Get
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.RidRateManColumn)
                Dim ReturnValue As Short
                ReturnValue = MyBase.GetFieldShort(objResult, Me.dt740_018.RidRateManColumn.ColumnName)

                If Not Object.Equals(MyBase.Item(Me.dt740_018.RidRateManColumn), objResult) Then MyBase.Item(Me.dt740_018.RidRateManColumn) = objResult
                Return ReturnValue
            End Get
            Set(Value As Short)
                ' Unlike the other checks, this one splits the list and needs an exact element
                ' match. 8 passes as "8"; 1 and 80 are both rejected, because "1" and "80" are not
                ' list entries.
                If Array.IndexOf("0|8|9|10".Split("|"c), Value.ToString()) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna RidRateMan della tabella 740_018", Value.ToString()))
                    Return
                End If
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.RidRateManColumn)
                MyBase.SetField(objResult, Value, Me.dt740_018.RidRateManColumn.ColumnName)

                MyBase.Item(Me.dt740_018.RidRateManColumn) = objResult
            End Set
        End Property


        Public Property Bar110() As Short
            Get
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.Bar110Column)
                Dim ReturnValue As Short
                ReturnValue = MyBase.GetFieldShort(objResult, Me.dt740_018.Bar110Column.ColumnName)

                If Not Object.Equals(MyBase.Item(Me.dt740_018.Bar110Column), objResult) Then MyBase.Item(Me.dt740_018.Bar110Column) = objResult
                Return ReturnValue
            End Get
            Set(Value As Short)
                ' 0, 1 and 2 pass. Any other value, for example 3, is rejected with a message box
                ' and no write.
                If "0|1|2".Contains(Value.ToString()) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Bar110 della tabella 740_018", Value.ToString()))
                    Return
                End If
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.Bar110Column)
                MyBase.SetField(objResult, Value, Me.dt740_018.Bar110Column.ColumnName)

                MyBase.Item(Me.dt740_018.Bar110Column) = objResult
            End Set
        End Property


        Public Property Opzione() As String
            Get
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.OpzioneColumn)
                Dim ReturnValue As String
                ReturnValue = MyBase.GetFieldString(objResult, Me.dt740_018.OpzioneColumn.ColumnName)

                If Not Object.Equals(MyBase.Item(Me.dt740_018.OpzioneColumn), objResult) Then MyBase.Item(Me.dt740_018.OpzioneColumn) = objResult
                Return ReturnValue
            End Get
            Set(Value As String)
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.OpzioneColumn)
                ' Opzione has no value list, only MaxLength 1, so any single character is accepted
                ' and a longer string throws ArgumentException during the write back.
                MyBase.SetField(objResult, Value, Me.dt740_018.OpzioneColumn.ColumnName)

                MyBase.Item(Me.dt740_018.OpzioneColumn) = objResult
            End Set
        End Property


        Public Property NumRataMan() As Short
            Get
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.NumRataManColumn)
                Dim ReturnValue As Short
                ReturnValue = MyBase.GetFieldShort(objResult, Me.dt740_018.NumRataManColumn.ColumnName)

                If Not Object.Equals(MyBase.Item(Me.dt740_018.NumRataManColumn), objResult) Then MyBase.Item(Me.dt740_018.NumRataManColumn) = objResult
                Return ReturnValue
            End Get
            Set(Value As Short)
                ' 0 to 10 pass the text search. 11 is rejected because "11" does not appear in
                ' this list's text.
                If "0|1|2|3|4|5|6|7|8|9|10".Contains(Value.ToString()) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna NumRataMan della tabella 740_018", Value.ToString()))
                    Return
                End If
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.NumRataManColumn)
                MyBase.SetField(objResult, Value, Me.dt740_018.NumRataManColumn.ColumnName)

                MyBase.Item(Me.dt740_018.NumRataManColumn) = objResult
            End Set
        End Property


        Public Property TotaleSpesa() As Decimal
            Get
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.TotaleSpesaColumn)
                Dim ReturnValue As Decimal
                ' The parameterless getter always passes False as the bolNegative argument of
                ' GetFieldDec. Use the overload below to pass True.
                ReturnValue = MyBase.GetFieldDec(objResult, Me.dt740_018.TotaleSpesaColumn.ColumnName, False)

                If Not Object.Equals(MyBase.Item(Me.dt740_018.TotaleSpesaColumn), objResult) Then MyBase.Item(Me.dt740_018.TotaleSpesaColumn) = objResult
                Return ReturnValue
            End Get
            Set(Value As Decimal)
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.TotaleSpesaColumn)
                MyBase.SetField(objResult, Value, Me.dt740_018.TotaleSpesaColumn.ColumnName)

                MyBase.Item(Me.dt740_018.TotaleSpesaColumn) = objResult
            End Set
        End Property


        ''' <summary>
        ''' Same read as TotaleSpesa, with the caller's bolNegative forwarded to GetFieldDec. It has
        ''' no setter, and the cell is written back only when the helper changed objResult.
        ''' </summary>
        Public ReadOnly Property TotaleSpesa(bolNegative As Boolean) As Decimal
            Get
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.TotaleSpesaColumn)
                Dim ReturnValue As Decimal
                ReturnValue = MyBase.GetFieldDec(objResult, Me.dt740_018.TotaleSpesaColumn.ColumnName, bolNegative)

                If Not Object.Equals(MyBase.Item(Me.dt740_018.TotaleSpesaColumn), objResult) Then MyBase.Item(Me.dt740_018.TotaleSpesaColumn) = objResult
                Return ReturnValue
            End Get
        End Property

        Public Property Aliquota() As Decimal
            Get
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.AliquotaColumn)
                Dim ReturnValue As Decimal
                ReturnValue = MyBase.GetFieldDec(objResult, Me.dt740_018.AliquotaColumn.ColumnName, False)

                If Not Object.Equals(MyBase.Item(Me.dt740_018.AliquotaColumn), objResult) Then MyBase.Item(Me.dt740_018.AliquotaColumn) = objResult
                Return ReturnValue
            End Get
            Set(Value As Decimal)
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.AliquotaColumn)
                MyBase.SetField(objResult, Value, Me.dt740_018.AliquotaColumn.ColumnName)

                MyBase.Item(Me.dt740_018.AliquotaColumn) = objResult
            End Set
        End Property

        ''' <summary>
        ''' Same read as Aliquota, with the caller's bolNegative flag forwarded to GetFieldDec
        ''' instead of the fixed False.
        ''' </summary>
        Public ReadOnly Property Aliquota(bolNegative As Boolean) As Decimal
            Get
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.AliquotaColumn)
                Dim ReturnValue As Decimal
                ReturnValue = MyBase.GetFieldDec(objResult, Me.dt740_018.AliquotaColumn.ColumnName, bolNegative)

                If Not Object.Equals(MyBase.Item(Me.dt740_018.AliquotaColumn), objResult) Then MyBase.Item(Me.dt740_018.AliquotaColumn) = objResult
                Return ReturnValue
            End Get
        End Property
        Public Property ImportoMan() As Long
            Get
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.ImportoManColumn)
                Dim ReturnValue As Long
                ' Long columns go through GetFieldlong. The parameterless getter passes False for
                ' the third argument.
                ReturnValue = MyBase.GetFieldlong(objResult, Me.dt740_018.ImportoManColumn.ColumnName, False)

                If Not Object.Equals(MyBase.Item(Me.dt740_018.ImportoManColumn), objResult) Then MyBase.Item(Me.dt740_018.ImportoManColumn) = objResult
                Return ReturnValue
            End Get
            Set(Value As Long)
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.ImportoManColumn)
                MyBase.SetField(objResult, Value, Me.dt740_018.ImportoManColumn.ColumnName)

                MyBase.Item(Me.dt740_018.ImportoManColumn) = objResult
            End Set
        End Property


        ''' <summary>
        ''' Read-only variant of ImportoMan that forwards bolNegative to GetFieldlong. It follows
        ''' the same write-back rule as the other getters.
        ''' </summary>
        Public ReadOnly Property ImportoMan(bolNegative As Boolean) As Long
            Get
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.ImportoManColumn)
                Dim ReturnValue As Long
                ReturnValue = MyBase.GetFieldlong(objResult, Me.dt740_018.ImportoManColumn.ColumnName, bolNegative)

                If Not Object.Equals(MyBase.Item(Me.dt740_018.ImportoManColumn), objResult) Then MyBase.Item(Me.dt740_018.ImportoManColumn) = objResult
                Return ReturnValue
            End Get
        End Property

        Public Property ImportoCalc() As Long
            Get
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.ImportoCalcColumn)
                Dim ReturnValue As Long
                ReturnValue = MyBase.GetFieldlong(objResult, Me.dt740_018.ImportoCalcColumn.ColumnName, False)

                If Not Object.Equals(MyBase.Item(Me.dt740_018.ImportoCalcColumn), objResult) Then MyBase.Item(Me.dt740_018.ImportoCalcColumn) = objResult
                Return ReturnValue
            End Get
            Set(Value As Long)
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.ImportoCalcColumn)
                MyBase.SetField(objResult, Value, Me.dt740_018.ImportoCalcColumn.ColumnName)

                MyBase.Item(Me.dt740_018.ImportoCalcColumn) = objResult
            End Set
        End Property


        ''' <summary>
        ''' Read-only variant of ImportoCalc, identical to the property above except that the flag
        ''' comes from the caller.
        ''' </summary>
        Public ReadOnly Property ImportoCalc(bolNegative As Boolean) As Long
            Get
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.ImportoCalcColumn)
                Dim ReturnValue As Long
                ReturnValue = MyBase.GetFieldlong(objResult, Me.dt740_018.ImportoCalcColumn.ColumnName, bolNegative)

                If Not Object.Equals(MyBase.Item(Me.dt740_018.ImportoCalcColumn), objResult) Then MyBase.Item(Me.dt740_018.ImportoCalcColumn) = objResult
                Return ReturnValue
            End Get
        End Property

        Public Property MaggSisma() As String
            Get
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.MaggSismaColumn)
                Dim ReturnValue As String
                ReturnValue = MyBase.GetFieldString(objResult, Me.dt740_018.MaggSismaColumn.ColumnName)

                If Not Object.Equals(MyBase.Item(Me.dt740_018.MaggSismaColumn), objResult) Then MyBase.Item(Me.dt740_018.MaggSismaColumn) = objResult
                Return ReturnValue
            End Get
            Set(Value As String)
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.MaggSismaColumn)
                ' MaggSisma has MaxLength 1 and no value list. Anything SetField leaves in
                ' objResult that is longer than one character makes the write back throw.
                MyBase.SetField(objResult, Value, Me.dt740_018.MaggSismaColumn.ColumnName)

                MyBase.Item(Me.dt740_018.MaggSismaColumn) = objResult
            End Set
        End Property


        Public Property RataMan() As Long
            Get
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.RataManColumn)
                Dim ReturnValue As Long
                ReturnValue = MyBase.GetFieldlong(objResult, Me.dt740_018.RataManColumn.ColumnName, False)

                If Not Object.Equals(MyBase.Item(Me.dt740_018.RataManColumn), objResult) Then MyBase.Item(Me.dt740_018.RataManColumn) = objResult
                Return ReturnValue
            End Get
            Set(Value As Long)
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.RataManColumn)
                MyBase.SetField(objResult, Value, Me.dt740_018.RataManColumn.ColumnName)

                MyBase.Item(Me.dt740_018.RataManColumn) = objResult
            End Set
        End Property


        ''' <summary>
        ''' Read-only variant of RataMan that forwards bolNegative to GetFieldlong instead of the
        ''' fixed False.
        ''' </summary>
        Public ReadOnly Property RataMan(bolNegative As Boolean) As Long
            Get
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.RataManColumn)
                Dim ReturnValue As Long
                ReturnValue = MyBase.GetFieldlong(objResult, Me.dt740_018.RataManColumn.ColumnName, bolNegative)

                If Not Object.Equals(MyBase.Item(Me.dt740_018.RataManColumn), objResult) Then MyBase.Item(Me.dt740_018.RataManColumn) = objResult
                Return ReturnValue
            End Get
        End Property

        Public Property CopyTipo() As String
            Get
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.CopyTipoColumn)
                Dim ReturnValue As String
                ReturnValue = MyBase.GetFieldString(objResult, Me.dt740_018.CopyTipoColumn.ColumnName)

                If Not Object.Equals(MyBase.Item(Me.dt740_018.CopyTipoColumn), objResult) Then MyBase.Item(Me.dt740_018.CopyTipoColumn) = objResult
                Return ReturnValue
            End Get
            Set(Value As String)
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.CopyTipoColumn)
                ' CopyTipo has MaxLength 1 and no value list, so only length is checked, and that
                ' check happens during the write back.
                MyBase.SetField(objResult, Value, Me.dt740_018.CopyTipoColumn.ColumnName)

                MyBase.Item(Me.dt740_018.CopyTipoColumn) = objResult
            End Set
        End Property


        Public Property ProCodFis() As String
            Get
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.ProCodFisColumn)
                Dim ReturnValue As String
                ReturnValue = MyBase.GetFieldString(objResult, Me.dt740_018.ProCodFisColumn.ColumnName)

                If Not Object.Equals(MyBase.Item(Me.dt740_018.ProCodFisColumn), objResult) Then MyBase.Item(Me.dt740_018.ProCodFisColumn) = objResult
                Return ReturnValue
            End Get
            Set(Value As String)
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.ProCodFisColumn)
                ' ProCodFis has MaxLength 11, so a string of 12 characters or more throws
                ' ArgumentException during the write back and the cell keeps its old value.
                MyBase.SetField(objResult, Value, Me.dt740_018.ProCodFisColumn.ColumnName)

                MyBase.Item(Me.dt740_018.ProCodFisColumn) = objResult
            End Set
        End Property


        Public Property ProStato() As Short
            Get
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.ProStatoColumn)
                Dim ReturnValue As Short
                ReturnValue = MyBase.GetFieldShort(objResult, Me.dt740_018.ProStatoColumn.ColumnName)

                If Not Object.Equals(MyBase.Item(Me.dt740_018.ProStatoColumn), objResult) Then MyBase.Item(Me.dt740_018.ProStatoColumn) = objResult
                Return ReturnValue
            End Get
            Set(Value As Short)
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.ProStatoColumn)
                ' ProStato is a Short column with no value list, unlike the Short columns above
                ' that have one, so any Short is stored.
                MyBase.SetField(objResult, Value, Me.dt740_018.ProStatoColumn.ColumnName)

                MyBase.Item(Me.dt740_018.ProStatoColumn) = objResult
            End Set
        End Property


        Public Property PIV_NonRiportare() As String
            Get
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.PIV_NonRiportareColumn)
                Dim ReturnValue As String
                ReturnValue = MyBase.GetFieldString(objResult, Me.dt740_018.PIV_NonRiportareColumn.ColumnName)

                If Not Object.Equals(MyBase.Item(Me.dt740_018.PIV_NonRiportareColumn), objResult) Then MyBase.Item(Me.dt740_018.PIV_NonRiportareColumn) = objResult
                Return ReturnValue
            End Get
            Set(Value As String)
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.PIV_NonRiportareColumn)
                ' PIV_NonRiportare has MaxLength 1 and no value list.
                MyBase.SetField(objResult, Value, Me.dt740_018.PIV_NonRiportareColumn.ColumnName)

                MyBase.Item(Me.dt740_018.PIV_NonRiportareColumn) = objResult
            End Set
        End Property


        Public Property Sys_NumArc() As String
            Get
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.Sys_NumArcColumn)
                Dim ReturnValue As String
                ReturnValue = MyBase.GetFieldString(objResult, Me.dt740_018.Sys_NumArcColumn.ColumnName)

                If Not Object.Equals(MyBase.Item(Me.dt740_018.Sys_NumArcColumn), objResult) Then MyBase.Item(Me.dt740_018.Sys_NumArcColumn) = objResult
                Return ReturnValue
            End Get
            Set(Value As String)
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.Sys_NumArcColumn)
                ' Sys_NumArc is the fourth key column and has MaxLength 3. A change that
                ' duplicates another row's key throws ConstraintException during this write.
                MyBase.SetField(objResult, Value, Me.dt740_018.Sys_NumArcColumn.ColumnName)

                MyBase.Item(Me.dt740_018.Sys_NumArcColumn) = objResult
            End Set
        End Property


        Public Property Sys_Identity() As Integer
            Get
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.Sys_IdentityColumn)
                Dim ReturnValue As Integer
                ReturnValue = MyBase.GetFieldInt(objResult, Me.dt740_018.Sys_IdentityColumn.ColumnName)

                If Not Object.Equals(MyBase.Item(Me.dt740_018.Sys_IdentityColumn), objResult) Then MyBase.Item(Me.dt740_018.Sys_IdentityColumn) = objResult
                Return ReturnValue
            End Get
            Set(Value As Integer)
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.Sys_IdentityColumn)
                ' Writing Sys_Identity replaces the auto-increment number and changes the fifth
                ' key column. A value already used with the same other four key values throws
                ' ConstraintException during the write back.
                MyBase.SetField(objResult, Value, Me.dt740_018.Sys_IdentityColumn.ColumnName)

                MyBase.Item(Me.dt740_018.Sys_IdentityColumn) = objResult
            End Set
        End Property


        Public Property Sys_NumDic() As Integer
            Get
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.Sys_NumDicColumn)
                Dim ReturnValue As Integer
                ReturnValue = MyBase.GetFieldInt(objResult, Me.dt740_018.Sys_NumDicColumn.ColumnName)

                If Not Object.Equals(MyBase.Item(Me.dt740_018.Sys_NumDicColumn), objResult) Then MyBase.Item(Me.dt740_018.Sys_NumDicColumn) = objResult
                Return ReturnValue
            End Get
            Set(Value As Integer)
                Dim objResult As Object
                objResult = MyBase.Item(Me.dt740_018.Sys_NumDicColumn)
                ' Sys_NumDic does not allow nulls. If SetField leaves DBNull in objResult, the
                ' write back throws NoNullAllowedException while the row is in the table.
                MyBase.SetField(objResult, Value, Me.dt740_018.Sys_NumDicColumn.ColumnName)

                MyBase.Item(Me.dt740_018.Sys_NumDicColumn) = objResult
            End Set
        End Property


    End Class


End Class
