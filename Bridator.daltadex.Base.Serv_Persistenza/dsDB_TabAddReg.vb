Option Explicit On
Option Strict On

Imports Bridator.Framework.Base.Serv_DefBase

Imports System.Xml.Serialization
Imports System.Runtime.Serialization


''' <summary>
''' Typed data set holding the single table DB_TabAddReg. Each row holds one region keyed by
''' CodReg, with eight income brackets.
''' </summary>
<Serializable(), DebuggerStepThrough()> _
Public Class dsDB_TabAddReg
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the single table. It is set by InitClass or InitVars and returned by
    ''' _DB_TabAddReg.
    ''' </summary>
    Private dtDB_TabAddReg As _DB_TabAddRegDataTable

    ''' <summary>
    ''' A new instance always gets an empty DB_TabAddReg table with its columns and its unique
    ''' key on CodReg.
    ''' </summary>
    Sub New()
        ' The base constructor runs first, so InitClass below adds its table to a set that already
        ' exists. This constructor reads no input at all, which is why its result is always the
        ' same empty, keyed table, while the constructor that takes SerializationInfo is the one a
        ' formatter calls when a stream is deserialized.
        MyBase.New()
        ' After this call the set holds exactly one table. The column fields of both the set and
        ' the table are bound and the CodReg key is in place, so row properties work at once and
        ' no InitVars call is needed on this path.
        InitClass()
    End Sub
    ''' <summary>
    ''' Deserialization constructor. SerializationInfo.GetValue throws if there is no
    ''' "XmlSchema" entry at all. The Else branch runs only when the entry is present but holds
    ''' Nothing.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' Receives the schema text stored when the set was serialized. Whether it is Nothing
        ' decides which of the two rebuild paths below runs.
        Dim xmlSchema As String

        ' GetValue is asked for a String, so the stored value goes through the formatter's
        ' converter before it is returned. Under Option Strict the Object it returns still needs
        ' the explicit CType to String.
        xmlSchema = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        ' With no schema in the stream, a fresh empty table is built exactly as in the
        ' parameterless constructor.
        If Not (xmlSchema Is Nothing) Then
            ' This throwaway set only parses the schema, and its own tables are never kept. What
            ' reaches this instance is the typed table, the name, the constraint flag and the
            ' structure copied by the merge below.
            Dim ds As DataSet = New DataSet
            ' ReadXmlSchema reads structure only, so no rows come in here. Malformed schema text
            ' makes this call throw, and deserialization then stops before any table has been
            ' added to this set.
            ds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(xmlSchema)))
            ' The table is wrapped through the constructor that takes a DataTable. That
            ' constructor only copies the name and creates no columns, so at this point the
            ' table is still empty of columns.
            If (Not (ds.Tables("DB_TabAddReg")) Is Nothing) Then Me.Tables.Add(New _DB_TabAddRegDataTable(ds.Tables("DB_TabAddReg")))
            ' The name comes from the stream instead of the fixed name that InitClass assigns. A
            ' set serialized under another DataSetName keeps that name after the round trip.
            Me.DataSetName = ds.DataSetName
            ' The sender's EnforceConstraints is taken over before the merge, so the
            ' constraint checks during the merge match the serialized state.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge runs after the typed table is added, so the schema's columns go into that
            ' typed instance rather than into a new plain DataTable. MissingSchemaAction.Add
            ' lets the merge create those columns. ds holds a schema and no rows, so only
            ' structure is copied here.
            Me.Merge(ds, False, MissingSchemaAction.Add)
            ' InitVars must come after Merge. Before the merge the typed table has no columns,
            ' every name lookup would return Nothing, and each row property would then fail.
            Me.InitVars()
        Else
            ' Reached when the stored schema is Nothing. The table, key and table settings are
            ' then those of a new instance, and GetSerializationData below fills that table.
            Me.InitClass()
        End If
        ' Row data is read only after the schema and the column fields are in place. Moving
        ' this call earlier would load rows into a table whose typed fields are still unbound.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' When the table is absent, the field stays Nothing and so does the _DB_TabAddReg
    ''' property. Otherwise it also rebinds that table's column fields.
    ''' </summary>
    Friend Sub InitVars()
        ' The lookup goes by the literal name DB_TabAddReg, and a missing table gives Nothing,
        ' which CType passes through unchanged. A table of that name that is a plain DataTable and
        ' not the typed class makes this CType throw an InvalidCastException.
        dtDB_TabAddReg = CType(Me.Tables("DB_TabAddReg"), _DB_TabAddRegDataTable)
        ' Called from the schema path and from Clone. In both cases the table's columns already
        ' exist by now, so each name lookup inside the table's InitVars finds its column.
        If Not (dtDB_TabAddReg Is Nothing) Then dtDB_TabAddReg.InitVars()
    End Sub
    ''' <summary>
    ''' EnforceConstraints is True, so the CodReg key is checked as rows are added or changed.
    ''' </summary>
    Private Sub InitClass()
        ' XML written from this set uses the DataSetName as its root element name, and a schema
        ' round trip reads that name back in the deserialization constructor.
        Me.DataSetName = "dsDB_TabAddReg"
        ' With True, the CodReg key is checked on every Add and every change. With False, the
        ' checks would wait until EnforceConstraints was set back to True, and a duplicate CodReg
        ' would throw only at that moment.
        Me.EnforceConstraints = True

        ' The table's constructor builds its 57 columns and the unique key on CodReg before the
        ' table joins this set.
        dtDB_TabAddReg = New _DB_TabAddRegDataTable
        ' Adding the table makes this set its owner. A DataTable can belong to only one DataSet at
        ' a time, so this table instance cannot also be added to another set.
        Tables.Add(dtDB_TabAddReg)

    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection from being persisted as a property. The
    ''' structure is rebuilt by InitClass or from the "XmlSchema" entry instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Returning False likewise keeps the Relations collection from being persisted. This set
    ''' defines no relations.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Matches only the exact runtime type, so a table of a derived type is not returned for
    ''' its base type. Returns Nothing when no table matches. A matching table that does not
    ''' derive from DataTableBase makes the CType throw.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim tb As DataTable

        ' Walks every table in the set and compares the runtime type with Object.Equals.
        For Each tb In MyBase.Tables
            ' A runtime Type object is unique for its type, so Equals here works as an identity
            ' test. When objtype is Nothing, no table matches and the function returns Nothing.
            ' Because this set holds one table, passing GetType(_DB_TabAddRegDataTable) returns
            ' it, and any other type returns Nothing.
            If Object.Equals(tb.GetType, objtype) Then
                ' The first match in Tables order is returned, and table names are not compared.
                ' With two tables of the same type, the earlier one would always win.
                Return CType(tb, DataTableBase)
            End If
        Next
        ' Also reached when the set has no tables at all, as happens after a deserialization whose
        ' schema had no DB_TabAddReg table.
        Return Nothing
    End Function

    ' "_DB_TabAddReg"

    Public ReadOnly Property _DB_TabAddReg() As _DB_TabAddRegDataTable
        Get
            ' Only the cached field is returned, so the property reflects whichever table the last
            ' InitClass or InitVars bound. If the table is later taken out of Tables, the property
            ' keeps returning it until InitVars runs again.
            Return dtDB_TabAddReg
        End Get
    End Property

    ''' <summary>
    ''' MyBase.Clone builds the copy's tables itself. InitVars looks the table up again by name,
    ''' so the copy's field points at the copy's own table and not one left over from
    ''' construction.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        ' The cast holds because the base Clone creates the copy as an instance of this same
        ' runtime type. The copy receives the structure, including the columns and the CodReg key,
        ' but no rows.
        Dim cln As dsDB_TabAddReg = CType(MyBase.Clone, dsDB_TabAddReg)
        ' Without this call, the copy's _DB_TabAddReg property could return a table that is not in
        ' the copy's Tables collection.
        cln.InitVars()
        ' The declared return type is DataSet, so callers must cast the result back to
        ' dsDB_TabAddReg to reach _DB_TabAddReg.
        Return cln
    End Function

    ''' <summary>
    ''' Typed table with one cached field per column and typed row access. Enumerating it yields
    ''' the rows.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _DB_TabAddRegDataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Column fields. They stay Nothing until InitClass or InitVars has run, and every row
        ''' property reads through them.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        ''' <summary>
        ''' This field is also the column that the unique constraint in InitClass is built from, so
        ''' it must be assigned there before the constraint line runs.
        ''' </summary>
        Private dcCodReg As DataColumn
        Private dcDescrizione As DataColumn
        Private dcN1_ImpoIni As DataColumn
        Private dcN1_ImpoFin As DataColumn
        Private dcN1_Aliq As DataColumn
        Private dcN1_AliqPart As DataColumn
        Private dcN2_ImpoIni As DataColumn
        Private dcN2_ImpoFin As DataColumn
        Private dcN2_Aliq As DataColumn
        Private dcN2_AliqPart As DataColumn
        Private dcN3_ImpoIni As DataColumn
        Private dcN3_ImpoFin As DataColumn
        Private dcN3_Aliq As DataColumn
        Private dcN3_AliqPart As DataColumn
        Private dcN4_ImpoIni As DataColumn
        Private dcN4_ImpoFin As DataColumn
        Private dcN4_Aliq As DataColumn
        Private dcN4_AliqPart As DataColumn
        Private dcN5_ImpoIni As DataColumn
        Private dcN5_ImpoFin As DataColumn
        Private dcN5_Aliq As DataColumn
        Private dcN5_AliqPart As DataColumn
        Private dcN6_ImpoIni As DataColumn
        Private dcN6_ImpoFin As DataColumn
        Private dcN6_Aliq As DataColumn
        Private dcN6_AliqPart As DataColumn
        Private dcN7_ImpoIni As DataColumn
        Private dcN7_ImpoFin As DataColumn
        Private dcN7_Aliq As DataColumn
        Private dcN7_AliqPart As DataColumn
        Private dcN8_ImpoIni As DataColumn
        Private dcN8_ImpoFin As DataColumn
        Private dcN8_Aliq As DataColumn
        Private dcN8_AliqPart As DataColumn
        ''' <summary>
        ''' The AddPrec fields are declared after the four fields of bracket 8, in the same order
        ''' their columns are added. Declaration order has no effect on column ordinals; only the
        ''' Add calls in InitClass set those.
        ''' </summary>
        Private dcN1_AddPrec As DataColumn
        Private dcN2_AddPrec As DataColumn
        Private dcN3_AddPrec As DataColumn
        Private dcN4_AddPrec As DataColumn
        Private dcN5_AddPrec As DataColumn
        Private dcN6_AddPrec As DataColumn
        Private dcN7_AddPrec As DataColumn
        Private dcN8_AddPrec As DataColumn
        ''' <summary>
        ''' Manuale and DataVar are the only string columns after Descrizione. Every other column
        ''' from that point on is Decimal, except the last one, Sys_Identity.
        ''' </summary>
        Private dcManuale As DataColumn
        Private dcDataVar As DataColumn
        Private dcN1_AddPrecPart As DataColumn
        Private dcN2_AddPrecPart As DataColumn
        Private dcN3_AddPrecPart As DataColumn
        Private dcN4_AddPrecPart As DataColumn
        Private dcN5_AddPrecPart As DataColumn
        Private dcN6_AddPrecPart As DataColumn
        Private dcN7_AddPrecPart As DataColumn
        Private dcN8_AddPrecPart As DataColumn
        ''' <summary>
        ''' The only Int32 column and the only auto-numbered one. It is separate from the CodReg
        ''' key.
        ''' </summary>
        Private dcSys_Identity As DataColumn
        ''' <summary>
        ''' Builds the full column set and key through InitClass. The settings assigned after it
        ''' are repeated in the other constructor, so a change to one must be made in both.
        ''' </summary>
        Friend Sub New()
            ' The name passed here is the one the set's InitVars and the schema path both use to
            ' find the table. Changing it here without changing those two literals would leave the
            ' set's table field Nothing.
            MyBase.New("DB_TabAddReg")
            ' Columns and the key exist from this point, so a table built this way needs no
            ' InitVars call, unlike a table built through the other constructor.
            InitClass()
            ' These are properties inherited from DataTableBase and are set to fixed literals.
            ' Nothing in this file reads them back.
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub
        ''' <summary>
        ''' Used when rebuilding from a serialized schema. Columns are neither created here nor
        ''' copied from table, so they must be added later, and InitVars must be called once
        ''' they exist. The five settings below must stay identical to those in the
        ''' parameterless constructor.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' Only TableName is read, so passing Nothing throws a NullReferenceException here. The
            ' table passed in keeps its columns and stays in its own set, and nothing links it to
            ' this new instance afterwards.
            MyBase.New(table.TableName)
            ' Assigned here because this path calls neither InitClass nor the parameterless
            ' constructor. Without these lines, a table rebuilt from a stream would not carry
            ' these values.
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Rebinds every column field by name after the columns were created elsewhere, as by a
        ''' merge or Clone. A name not found leaves its field Nothing, and the matching row
        ''' property then fails. Names here must match InitClass exactly.
        ''' </summary>
        Friend Sub InitVars()
            ' A name lookup in the column collection tries an exact match first and then a
            ' case-insensitive one. A schema that spelled this column as flag would therefore
            ' still bind here.
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            ' The row properties CodReg and FindByKey's callers rely on this binding. The unique
            ' constraint itself does not use this field, because the constraint holds its own
            ' reference to the column.
            dcCodReg = MyBase.Columns("CodReg")
            dcDescrizione = MyBase.Columns("Descrizione")
            ' Bracket fields bind four per bracket in the order ImpoIni, ImpoFin, Aliq, AliqPart,
            ' matching InitClass. Because each binding goes by name, the order of these lines does
            ' not affect the result.
            dcN1_ImpoIni = MyBase.Columns("N1_ImpoIni")
            dcN1_ImpoFin = MyBase.Columns("N1_ImpoFin")
            dcN1_Aliq = MyBase.Columns("N1_Aliq")
            dcN1_AliqPart = MyBase.Columns("N1_AliqPart")
            dcN2_ImpoIni = MyBase.Columns("N2_ImpoIni")
            dcN2_ImpoFin = MyBase.Columns("N2_ImpoFin")
            dcN2_Aliq = MyBase.Columns("N2_Aliq")
            dcN2_AliqPart = MyBase.Columns("N2_AliqPart")
            dcN3_ImpoIni = MyBase.Columns("N3_ImpoIni")
            dcN3_ImpoFin = MyBase.Columns("N3_ImpoFin")
            dcN3_Aliq = MyBase.Columns("N3_Aliq")
            dcN3_AliqPart = MyBase.Columns("N3_AliqPart")
            dcN4_ImpoIni = MyBase.Columns("N4_ImpoIni")
            dcN4_ImpoFin = MyBase.Columns("N4_ImpoFin")
            dcN4_Aliq = MyBase.Columns("N4_Aliq")
            dcN4_AliqPart = MyBase.Columns("N4_AliqPart")
            dcN5_ImpoIni = MyBase.Columns("N5_ImpoIni")
            dcN5_ImpoFin = MyBase.Columns("N5_ImpoFin")
            dcN5_Aliq = MyBase.Columns("N5_Aliq")
            dcN5_AliqPart = MyBase.Columns("N5_AliqPart")
            dcN6_ImpoIni = MyBase.Columns("N6_ImpoIni")
            dcN6_ImpoFin = MyBase.Columns("N6_ImpoFin")
            dcN6_Aliq = MyBase.Columns("N6_Aliq")
            dcN6_AliqPart = MyBase.Columns("N6_AliqPart")
            dcN7_ImpoIni = MyBase.Columns("N7_ImpoIni")
            dcN7_ImpoFin = MyBase.Columns("N7_ImpoFin")
            dcN7_Aliq = MyBase.Columns("N7_Aliq")
            dcN7_AliqPart = MyBase.Columns("N7_AliqPart")
            dcN8_ImpoIni = MyBase.Columns("N8_ImpoIni")
            dcN8_ImpoFin = MyBase.Columns("N8_ImpoFin")
            dcN8_Aliq = MyBase.Columns("N8_Aliq")
            dcN8_AliqPart = MyBase.Columns("N8_AliqPart")
            ' The AddPrec bindings follow bracket 8 here, as they do in InitClass. A new bracket
            ' column would need a line in both places.
            dcN1_AddPrec = MyBase.Columns("N1_AddPrec")
            dcN2_AddPrec = MyBase.Columns("N2_AddPrec")
            dcN3_AddPrec = MyBase.Columns("N3_AddPrec")
            dcN4_AddPrec = MyBase.Columns("N4_AddPrec")
            dcN5_AddPrec = MyBase.Columns("N5_AddPrec")
            dcN6_AddPrec = MyBase.Columns("N6_AddPrec")
            dcN7_AddPrec = MyBase.Columns("N7_AddPrec")
            dcN8_AddPrec = MyBase.Columns("N8_AddPrec")
            dcManuale = MyBase.Columns("Manuale")
            dcDataVar = MyBase.Columns("DataVar")
            ' The AddPrecPart bindings come after Manuale and DataVar, mirroring the creation
            ' order and the ordinals 48 to 55.
            dcN1_AddPrecPart = MyBase.Columns("N1_AddPrecPart")
            dcN2_AddPrecPart = MyBase.Columns("N2_AddPrecPart")
            dcN3_AddPrecPart = MyBase.Columns("N3_AddPrecPart")
            dcN4_AddPrecPart = MyBase.Columns("N4_AddPrecPart")
            dcN5_AddPrecPart = MyBase.Columns("N5_AddPrecPart")
            dcN6_AddPrecPart = MyBase.Columns("N6_AddPrecPart")
            dcN7_AddPrecPart = MyBase.Columns("N7_AddPrecPart")
            dcN8_AddPrecPart = MyBase.Columns("N8_AddPrecPart")
            ' Bound last, matching the column's last position at ordinal 56 when built by
            ' InitClass.
            dcSys_Identity = MyBase.Columns("Sys_Identity")
        End Sub
        ''' <summary>
        ''' Columns are added in this order, and that order fixes their ordinals. The AddPrec
        ''' columns follow all eight brackets, and the AddPrecPart columns come after Manuale
        ''' and DataVar, so code that reads by index must follow this order and not the bracket
        ''' grouping.
        ''' </summary>
        Private Sub InitClass()
            ' An Expression of Nothing makes every column hold a stored value rather than a
            ' computed one. MappingType.Element makes each value an XML child element, not an
            ' attribute, when the table is written as XML.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Writing a string longer than MaxLength throws an ArgumentException. The same
            ' applies to every string column with a length set below.
            dcFLAG.MaxLength = 1
            ' Added first, so FLAG takes ordinal 0. Ordinals follow the Add calls. The six leading
            ' columns take 0 to 5, and bracket n takes 6 + 4 × (n − 1) through 9 + 4 × (n − 1), so
            ' bracket 3 spans 14 to 17 and bracket 8 spans 34 to 37.
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            ' DatVar takes ordinal 1 and OraVar, next, takes ordinal 2.
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' FlagEdit, like FLAG and Manuale, takes a single character. For example, X is
            ' accepted and XY is rejected on assignment.
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            dcCodReg = New DataColumn("CodReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CodReg is the key and holds at most two characters.
            dcCodReg.MaxLength = 2
            ' CodReg lands at ordinal 4. Because of its MaxLength, a three-character code is
            ' rejected on assignment before any key check runs.
            MyBase.Columns.Add(dcCodReg)
            dcDescrizione = New DataColumn("Descrizione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' All eight string columns in this table have a MaxLength, and Descrizione's 40 is the
            ' largest. It sits at ordinal 5, the last of the leading columns.
            dcDescrizione.MaxLength = 40
            MyBase.Columns.Add(dcDescrizione)
            ' Decimal columns have no MaxLength and no default value, so a new row holds
            ' DBNull in them until it is set.
            dcN1_ImpoIni = New DataColumn("N1_ImpoIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' N1_ImpoIni is the first bracket column, at ordinal 6.
            MyBase.Columns.Add(dcN1_ImpoIni)
            dcN1_ImpoFin = New DataColumn("N1_ImpoFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN1_ImpoFin)
            dcN1_Aliq = New DataColumn("N1_Aliq", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN1_Aliq)
            dcN1_AliqPart = New DataColumn("N1_AliqPart", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN1_AliqPart)
            ' Bracket 2 starts at ordinal 10, four places after bracket 1, and every further
            ' bracket repeats the same four-column pattern.
            dcN2_ImpoIni = New DataColumn("N2_ImpoIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN2_ImpoIni)
            dcN2_ImpoFin = New DataColumn("N2_ImpoFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN2_ImpoFin)
            dcN2_Aliq = New DataColumn("N2_Aliq", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN2_Aliq)
            dcN2_AliqPart = New DataColumn("N2_AliqPart", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN2_AliqPart)
            dcN3_ImpoIni = New DataColumn("N3_ImpoIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN3_ImpoIni)
            dcN3_ImpoFin = New DataColumn("N3_ImpoFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN3_ImpoFin)
            dcN3_Aliq = New DataColumn("N3_Aliq", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN3_Aliq)
            dcN3_AliqPart = New DataColumn("N3_AliqPart", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN3_AliqPart)
            dcN4_ImpoIni = New DataColumn("N4_ImpoIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN4_ImpoIni)
            dcN4_ImpoFin = New DataColumn("N4_ImpoFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN4_ImpoFin)
            dcN4_Aliq = New DataColumn("N4_Aliq", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN4_Aliq)
            dcN4_AliqPart = New DataColumn("N4_AliqPart", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN4_AliqPart)
            dcN5_ImpoIni = New DataColumn("N5_ImpoIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN5_ImpoIni)
            dcN5_ImpoFin = New DataColumn("N5_ImpoFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN5_ImpoFin)
            dcN5_Aliq = New DataColumn("N5_Aliq", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN5_Aliq)
            dcN5_AliqPart = New DataColumn("N5_AliqPart", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN5_AliqPart)
            dcN6_ImpoIni = New DataColumn("N6_ImpoIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN6_ImpoIni)
            dcN6_ImpoFin = New DataColumn("N6_ImpoFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN6_ImpoFin)
            dcN6_Aliq = New DataColumn("N6_Aliq", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN6_Aliq)
            dcN6_AliqPart = New DataColumn("N6_AliqPart", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN6_AliqPart)
            dcN7_ImpoIni = New DataColumn("N7_ImpoIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN7_ImpoIni)
            dcN7_ImpoFin = New DataColumn("N7_ImpoFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN7_ImpoFin)
            dcN7_Aliq = New DataColumn("N7_Aliq", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN7_Aliq)
            dcN7_AliqPart = New DataColumn("N7_AliqPart", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN7_AliqPart)
            ' Bracket 8 starts at ordinal 34, and its N8_AliqPart at 37 is the last bracket
            ' column.
            dcN8_ImpoIni = New DataColumn("N8_ImpoIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN8_ImpoIni)
            dcN8_ImpoFin = New DataColumn("N8_ImpoFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN8_ImpoFin)
            dcN8_Aliq = New DataColumn("N8_Aliq", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN8_Aliq)
            dcN8_AliqPart = New DataColumn("N8_AliqPart", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN8_AliqPart)
            ' The AddPrec columns take ordinals 38 to 45. For bracket n the ordinal is 37 + n, so
            ' N1_AddPrec is at 38 and N5_AddPrec at 42.
            dcN1_AddPrec = New DataColumn("N1_AddPrec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN1_AddPrec)
            dcN2_AddPrec = New DataColumn("N2_AddPrec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN2_AddPrec)
            dcN3_AddPrec = New DataColumn("N3_AddPrec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN3_AddPrec)
            dcN4_AddPrec = New DataColumn("N4_AddPrec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN4_AddPrec)
            dcN5_AddPrec = New DataColumn("N5_AddPrec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN5_AddPrec)
            dcN6_AddPrec = New DataColumn("N6_AddPrec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN6_AddPrec)
            dcN7_AddPrec = New DataColumn("N7_AddPrec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN7_AddPrec)
            dcN8_AddPrec = New DataColumn("N8_AddPrec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN8_AddPrec)
            ' Manuale takes ordinal 46, directly after N8_AddPrec.
            dcManuale = New DataColumn("Manuale", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcManuale.MaxLength = 1
            MyBase.Columns.Add(dcManuale)
            ' DataVar takes ordinal 47.
            dcDataVar = New DataColumn("DataVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DataVar allows 8 characters, while the similarly named DatVar above allows 6.
            ' They are separate columns.
            dcDataVar.MaxLength = 8
            MyBase.Columns.Add(dcDataVar)
            ' The AddPrecPart columns take ordinals 48 to 55. For bracket n the ordinal is 47 + n,
            ' so N3_AddPrecPart is at 50.
            dcN1_AddPrecPart = New DataColumn("N1_AddPrecPart", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN1_AddPrecPart)
            dcN2_AddPrecPart = New DataColumn("N2_AddPrecPart", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN2_AddPrecPart)
            dcN3_AddPrecPart = New DataColumn("N3_AddPrecPart", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN3_AddPrecPart)
            dcN4_AddPrecPart = New DataColumn("N4_AddPrecPart", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN4_AddPrecPart)
            dcN5_AddPrecPart = New DataColumn("N5_AddPrecPart", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN5_AddPrecPart)
            dcN6_AddPrecPart = New DataColumn("N6_AddPrecPart", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN6_AddPrecPart)
            dcN7_AddPrecPart = New DataColumn("N7_AddPrecPart", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN7_AddPrecPart)
            dcN8_AddPrecPart = New DataColumn("N8_AddPrecPart", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN8_AddPrecPart)
            ' Sys_Identity numbers rows in memory starting at 1 in steps of 1. For example,
            ' three new rows get 1, 2 and 3. It cannot hold DBNull.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Rejecting DBNull costs callers nothing here, because AutoIncrement supplies a value
            ' for every new row.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            ' With seed 1 and step 1, the first three rows get 1, 2 and 3. The numbers exist only
            ' in memory and are not read from anywhere in this file.
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            ' Added last, at ordinal 56, which brings the table to 57 columns in all.
            MyBase.Columns.Add(dcSys_Identity)
            ' isPrimaryKey True also makes CodReg the table's primary key. FindByKey depends
            ' on that, and setting a primary key makes the column reject DBNull. While
            ' EnforceConstraints is True, adding a second row with the same CodReg throws a
            ' ConstraintException. With the default CaseSensitive of False, codes that differ
            ' only in letter case count as the same key.
            Me.Constraints.Add(New UniqueConstraint("UqcDB_TabAddReg", New DataColumn() {Me.dcCodReg}, True))
        End Sub

        ''' <summary>
        ''' Column properties return the cached fields. They can be Nothing when InitVars has
        ''' not run after a schema load.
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

        Public ReadOnly Property CodRegColumn() As DataColumn
            Get
                ' FindByKey does not use this property. It searches through the primary key that
                ' InitClass sets on the same column.
                Return dcCodReg
            End Get
        End Property

        Public ReadOnly Property DescrizioneColumn() As DataColumn
            Get
                Return dcDescrizione
            End Get
        End Property

        Public ReadOnly Property N1_ImpoIniColumn() As DataColumn
            Get
                Return dcN1_ImpoIni
            End Get
        End Property

        Public ReadOnly Property N1_ImpoFinColumn() As DataColumn
            Get
                Return dcN1_ImpoFin
            End Get
        End Property

        Public ReadOnly Property N1_AliqColumn() As DataColumn
            Get
                Return dcN1_Aliq
            End Get
        End Property

        Public ReadOnly Property N1_AliqPartColumn() As DataColumn
            Get
                Return dcN1_AliqPart
            End Get
        End Property

        Public ReadOnly Property N2_ImpoIniColumn() As DataColumn
            Get
                Return dcN2_ImpoIni
            End Get
        End Property

        Public ReadOnly Property N2_ImpoFinColumn() As DataColumn
            Get
                Return dcN2_ImpoFin
            End Get
        End Property

        Public ReadOnly Property N2_AliqColumn() As DataColumn
            Get
                Return dcN2_Aliq
            End Get
        End Property

        Public ReadOnly Property N2_AliqPartColumn() As DataColumn
            Get
                Return dcN2_AliqPart
            End Get
        End Property

        Public ReadOnly Property N3_ImpoIniColumn() As DataColumn
            Get
                Return dcN3_ImpoIni
            End Get
        End Property

        Public ReadOnly Property N3_ImpoFinColumn() As DataColumn
            Get
                Return dcN3_ImpoFin
            End Get
        End Property

        Public ReadOnly Property N3_AliqColumn() As DataColumn
            Get
                Return dcN3_Aliq
            End Get
        End Property

        Public ReadOnly Property N3_AliqPartColumn() As DataColumn
            Get
                Return dcN3_AliqPart
            End Get
        End Property

        Public ReadOnly Property N4_ImpoIniColumn() As DataColumn
            Get
                Return dcN4_ImpoIni
            End Get
        End Property

        Public ReadOnly Property N4_ImpoFinColumn() As DataColumn
            Get
                Return dcN4_ImpoFin
            End Get
        End Property

        Public ReadOnly Property N4_AliqColumn() As DataColumn
            Get
                Return dcN4_Aliq
            End Get
        End Property

        Public ReadOnly Property N4_AliqPartColumn() As DataColumn
            Get
                Return dcN4_AliqPart
            End Get
        End Property

        Public ReadOnly Property N5_ImpoIniColumn() As DataColumn
            Get
                Return dcN5_ImpoIni
            End Get
        End Property

        Public ReadOnly Property N5_ImpoFinColumn() As DataColumn
            Get
                Return dcN5_ImpoFin
            End Get
        End Property

        Public ReadOnly Property N5_AliqColumn() As DataColumn
            Get
                Return dcN5_Aliq
            End Get
        End Property

        Public ReadOnly Property N5_AliqPartColumn() As DataColumn
            Get
                Return dcN5_AliqPart
            End Get
        End Property

        Public ReadOnly Property N6_ImpoIniColumn() As DataColumn
            Get
                Return dcN6_ImpoIni
            End Get
        End Property

        Public ReadOnly Property N6_ImpoFinColumn() As DataColumn
            Get
                Return dcN6_ImpoFin
            End Get
        End Property

        Public ReadOnly Property N6_AliqColumn() As DataColumn
            Get
                Return dcN6_Aliq
            End Get
        End Property

        Public ReadOnly Property N6_AliqPartColumn() As DataColumn
            Get
                Return dcN6_AliqPart
            End Get
        End Property

        Public ReadOnly Property N7_ImpoIniColumn() As DataColumn
            Get
                Return dcN7_ImpoIni
            End Get
        End Property

        Public ReadOnly Property N7_ImpoFinColumn() As DataColumn
            Get
                Return dcN7_ImpoFin
            End Get
        End Property

        Public ReadOnly Property N7_AliqColumn() As DataColumn
            Get
                Return dcN7_Aliq
            End Get
        End Property

        Public ReadOnly Property N7_AliqPartColumn() As DataColumn
            Get
                Return dcN7_AliqPart
            End Get
        End Property

        Public ReadOnly Property N8_ImpoIniColumn() As DataColumn
            Get
                Return dcN8_ImpoIni
            End Get
        End Property

        Public ReadOnly Property N8_ImpoFinColumn() As DataColumn
            Get
                Return dcN8_ImpoFin
            End Get
        End Property

        Public ReadOnly Property N8_AliqColumn() As DataColumn
            Get
                Return dcN8_Aliq
            End Get
        End Property

        Public ReadOnly Property N8_AliqPartColumn() As DataColumn
            Get
                Return dcN8_AliqPart
            End Get
        End Property

        Public ReadOnly Property N1_AddPrecColumn() As DataColumn
            Get
                Return dcN1_AddPrec
            End Get
        End Property

        Public ReadOnly Property N2_AddPrecColumn() As DataColumn
            Get
                Return dcN2_AddPrec
            End Get
        End Property

        Public ReadOnly Property N3_AddPrecColumn() As DataColumn
            Get
                Return dcN3_AddPrec
            End Get
        End Property

        Public ReadOnly Property N4_AddPrecColumn() As DataColumn
            Get
                Return dcN4_AddPrec
            End Get
        End Property

        Public ReadOnly Property N5_AddPrecColumn() As DataColumn
            Get
                Return dcN5_AddPrec
            End Get
        End Property

        Public ReadOnly Property N6_AddPrecColumn() As DataColumn
            Get
                Return dcN6_AddPrec
            End Get
        End Property

        Public ReadOnly Property N7_AddPrecColumn() As DataColumn
            Get
                Return dcN7_AddPrec
            End Get
        End Property

        Public ReadOnly Property N8_AddPrecColumn() As DataColumn
            Get
                Return dcN8_AddPrec
            End Get
        End Property

        Public ReadOnly Property ManualeColumn() As DataColumn
            Get
                Return dcManuale
            End Get
        End Property

        Public ReadOnly Property DataVarColumn() As DataColumn
            Get
                Return dcDataVar
            End Get
        End Property

        Public ReadOnly Property N1_AddPrecPartColumn() As DataColumn
            Get
                Return dcN1_AddPrecPart
            End Get
        End Property

        Public ReadOnly Property N2_AddPrecPartColumn() As DataColumn
            Get
                Return dcN2_AddPrecPart
            End Get
        End Property

        Public ReadOnly Property N3_AddPrecPartColumn() As DataColumn
            Get
                Return dcN3_AddPrecPart
            End Get
        End Property

        Public ReadOnly Property N4_AddPrecPartColumn() As DataColumn
            Get
                Return dcN4_AddPrecPart
            End Get
        End Property

        Public ReadOnly Property N5_AddPrecPartColumn() As DataColumn
            Get
                Return dcN5_AddPrecPart
            End Get
        End Property

        Public ReadOnly Property N6_AddPrecPartColumn() As DataColumn
            Get
                Return dcN6_AddPrecPart
            End Get
        End Property

        Public ReadOnly Property N7_AddPrecPartColumn() As DataColumn
            Get
                Return dcN7_AddPrecPart
            End Get
        End Property

        Public ReadOnly Property N8_AddPrecPartColumn() As DataColumn
            Get
                Return dcN8_AddPrecPart
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                ' Returns the column object and not a value. Callers can inspect AutoIncrement or
                ' Ordinal on it, and the ordinal is 56 after InitClass.
                Return dcSys_Identity
            End Get
        End Property

        ''' <summary>
        ''' Rows.Count includes rows marked Deleted until AcceptChanges removes them.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows made by New_DB_TabAddRegRow are not counted until Add_DB_TabAddRegRow puts
                ' them into the table.
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' An index outside 0 to Count - 1 throws. A row marked Deleted is still returned here,
        ''' but reading its fields throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _DB_TabAddRegRow
            Get
                ' The index is a position in Rows, not a Sys_Identity value. For example, after
                ' rows with Sys_Identity 1 and 2 are added and index 0 is removed with
                ' Remove_DB_TabAddRegRow, the row numbered 2 is found at index 0.
                Return CType(MyBase.Rows(index), _DB_TabAddRegRow)
            End Get
        End Property

        ''' <summary>
        ''' Same reason as the data set Clone: the copy's column fields are re-read by name from
        ''' the copy, so its rows do not use columns of this table.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies columns and constraints but no rows, and it creates the copy
            ' as this table's own type, which lets the cast succeed.
            Dim cln As _DB_TabAddRegDataTable = CType(MyBase.Clone, _DB_TabAddRegDataTable)
            cln.InitVars()
            Return cln
        End Function


        ''' <summary>
        ''' The new row is detached. It is not in the table and not checked against the key
        ''' until Add_DB_TabAddRegRow.
        ''' </summary>
        Public Function New_DB_TabAddRegRow() As _DB_TabAddRegRow
            ' NewRow ties the row to this table, so its typed properties work before the row is
            ' added. Columns without a default start as DBNull, which is every column except
            ' Sys_Identity.
            Return CType(Me.NewRow, _DB_TabAddRegRow)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out entirely instead of marking it Deleted, so no pending
        ''' delete is left for a later update. Use the row's Delete method when that deletion
        ''' must be tracked.
        ''' </summary>
        Public Sub Remove_DB_TabAddRegRow(ByVal row As _DB_TabAddRegRow)
            ' After removal the row is detached and its CodReg is free again. A new row with the
            ' same code can then be added without a ConstraintException.
            MyBase.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Throws on a duplicate or missing CodReg, and when the row already belongs to a
        ''' table.
        ''' </summary>
        Public Sub Add_DB_TabAddRegRow(ByVal row As _DB_TabAddRegRow)
            ' A table that has been placed in no data set still enforces the key on Add, because
            ' EnforceConstraints belongs to the data set and a table on its own always checks. A
            ' row created by another table's NewRow is rejected here.
            MyBase.Rows.Add(row)
        End Sub


        ''' <summary>
        ''' Yields rows as plain objects, including rows marked Deleted. Adding or removing rows
        ''' during the loop ends it with an exception.
        ''' </summary>
        Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' The enumerator comes from Rows. Under Option Strict each item must be cast to
            ' _DB_TabAddRegRow before its typed properties can be reached, and that cast holds for
            ' every row of this table.
            Return MyBase.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Makes NewRow and every load create _DB_TabAddRegRow instances. The CTypes in Item
        ''' and New_DB_TabAddRegRow rely on this.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' The builder carries the table reference, and the row constructor reads it back
            ' through MyBase.Table.
            Return New _DB_TabAddRegRow(builder)
        End Function

        ''' <summary>
        ''' Tells the DataTable which row type to use when it builds row arrays, so arrays it
        ''' returns hold _DB_TabAddRegRow.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            ' Because row arrays are created with this type, a DataRow array returned by Select on
            ' this table can be cast as a whole to an array of _DB_TabAddRegRow.
            Return GetType(_DB_TabAddRegRow)
        End Function

        ''' <summary>
        ''' Looks up the row by its two-character code through the primary key set in InitClass.
        ''' Returns Nothing when no row has that code.
        ''' </summary>
        Public Function FindByKey(ByVal CodReg As System.String) As _DB_TabAddRegRow
            ' Find compares using the table's CaseSensitive setting, so FindByKey("ab") returns a
            ' row stored as AB. Find requires a primary key and throws a
            ' MissingPrimaryKeyException on a table that has none.
            Return CType(Me.Rows.Find(New Object() {CodReg}), _DB_TabAddRegRow)
        End Function

    End Class

    ''' <summary>
    ''' Typed row. Each getter passes the current value and the column name to GetFieldString,
    ''' GetFieldDec or GetFieldInt. Each setter passes the current value, the new value and the
    ''' column name to SetField.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _DB_TabAddRegRow
        Inherits DataRowBase

        ''' <summary>
        ''' Set once in the constructor and never changed afterwards. A row therefore keeps reading
        ''' its columns through the table it was created for, even after it has been removed from
        ''' that table.
        ''' </summary>
        Private dtDB_TabAddReg As _DB_TabAddRegDataTable
        ''' <summary>
        ''' The owning table is cached from the builder, so every property uses that table's
        ''' column fields. Those fields must already be bound when a property is read.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' A DataRowBuilder is supplied only by the table's row factory, so rows of this class
            ' come into being through NewRowFromBuilder, and the constructor is Friend.
            MyBase.New(rb)
            ' The CType holds because the only caller of this constructor is the row factory of
            ' _DB_TabAddRegDataTable.
            dtDB_TabAddReg = CType(MyBase.Table, _DB_TabAddRegDataTable)
        End Sub

        Public Property FLAG() As System.String
            Get
                ' The raw value passed to GetFieldString may be DBNull on a new row. What is
                ' returned in that case is decided by GetFieldString.
                Return GetFieldString(MyBase.Item(dtDB_TabAddReg.FLAGColumn), dtDB_TabAddReg.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                ' The row is changed only through SetField. No line in this setter assigns
                ' MyBase.Item itself.
                SetField(MyBase.Item(dtDB_TabAddReg.FLAGColumn), Value, dtDB_TabAddReg.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As System.String
            Get
                ' Reads DatVar at ordinal 1, not DataVar at ordinal 47. Both go through the same
                ' GetFieldString path.
                Return GetFieldString(MyBase.Item(dtDB_TabAddReg.DatVarColumn), dtDB_TabAddReg.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                ' A value longer than six characters is rejected by the column once it reaches the
                ' row, wherever SetField writes it.
                SetField(MyBase.Item(dtDB_TabAddReg.DatVarColumn), Value, dtDB_TabAddReg.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As System.String
            Get
                ' OraVar at ordinal 2 is plain text. This class applies no format check beyond the
                ' four-character MaxLength.
                Return GetFieldString(MyBase.Item(dtDB_TabAddReg.OraVarColumn), dtDB_TabAddReg.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(MyBase.Item(dtDB_TabAddReg.OraVarColumn), Value, dtDB_TabAddReg.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As System.String
            Get
                ' FlagEdit at ordinal 3 follows the same string path as FLAG, with the same
                ' single-character limit.
                Return GetFieldString(MyBase.Item(dtDB_TabAddReg.FlagEditColumn), dtDB_TabAddReg.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(MyBase.Item(dtDB_TabAddReg.FlagEditColumn), Value, dtDB_TabAddReg.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property CodReg() As System.String
            Get
                ' On a row already in the table, this value is never shared with another row,
                ' because the constraint rejects duplicates. On a detached row no check has run
                ' yet, so two detached rows may hold the same code.
                Return GetFieldString(MyBase.Item(dtDB_TabAddReg.CodRegColumn), dtDB_TabAddReg.CodRegColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                ' Changing the code of a row that is already in the table is checked against the
                ' other rows at once. For example, changing a row from B1 to a code A1 that
                ' another row already holds throws a ConstraintException while EnforceConstraints
                ' is True.
                SetField(MyBase.Item(dtDB_TabAddReg.CodRegColumn), Value, dtDB_TabAddReg.CodRegColumn.ColumnName)
            End Set
        End Property

        Public Property Descrizione() As System.String
            Get
                ' Descrizione at ordinal 5 is the longest string column, at up to 40 characters.
                Return GetFieldString(MyBase.Item(dtDB_TabAddReg.DescrizioneColumn), dtDB_TabAddReg.DescrizioneColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(MyBase.Item(dtDB_TabAddReg.DescrizioneColumn), Value, dtDB_TabAddReg.DescrizioneColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each decimal field has two getters. The parameterless one is the same as passing
        ''' False to the one that takes bolNegative. The same pair repeats for every bracket and
        ''' for the previous-year fields below.
        ''' </summary>
        Public Property N1_ImpoIni() As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N1_ImpoIniColumn), dtDB_TabAddReg.N1_ImpoIniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                ' Decimal columns have no length limit, so this setter has no size rule to meet. A
                ' value set here replaces the DBNull a new row starts with.
                SetField(MyBase.Item(dtDB_TabAddReg.N1_ImpoIniColumn), Value, dtDB_TabAddReg.N1_ImpoIniColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N1_ImpoIni(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N1_ImpoIniColumn), dtDB_TabAddReg.N1_ImpoIniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N1_ImpoFin() As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N1_ImpoFinColumn), dtDB_TabAddReg.N1_ImpoFinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                ' Only the getter has a bolNegative variant. Every write takes the plain decimal
                ' unchanged.
                SetField(MyBase.Item(dtDB_TabAddReg.N1_ImpoFinColumn), Value, dtDB_TabAddReg.N1_ImpoFinColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N1_ImpoFin(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N1_ImpoFinColumn), dtDB_TabAddReg.N1_ImpoFinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N1_Aliq() As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N1_AliqColumn), dtDB_TabAddReg.N1_AliqColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                ' N1_Aliq is stored at ordinal 8 and written through the same SetField call as
                ' every other column.
                SetField(MyBase.Item(dtDB_TabAddReg.N1_AliqColumn), Value, dtDB_TabAddReg.N1_AliqColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N1_Aliq(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N1_AliqColumn), dtDB_TabAddReg.N1_AliqColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N1_AliqPart() As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N1_AliqPartColumn), dtDB_TabAddReg.N1_AliqPartColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(MyBase.Item(dtDB_TabAddReg.N1_AliqPartColumn), Value, dtDB_TabAddReg.N1_AliqPartColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N1_AliqPart(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N1_AliqPartColumn), dtDB_TabAddReg.N1_AliqPartColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N2_ImpoIni() As System.Decimal
            Get
                ' Bracket 2's properties read the columns at ordinals 10 to 13. They differ from
                ' bracket 1 only in the column each one passes.
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N2_ImpoIniColumn), dtDB_TabAddReg.N2_ImpoIniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(MyBase.Item(dtDB_TabAddReg.N2_ImpoIniColumn), Value, dtDB_TabAddReg.N2_ImpoIniColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N2_ImpoIni(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N2_ImpoIniColumn), dtDB_TabAddReg.N2_ImpoIniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N2_ImpoFin() As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N2_ImpoFinColumn), dtDB_TabAddReg.N2_ImpoFinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(MyBase.Item(dtDB_TabAddReg.N2_ImpoFinColumn), Value, dtDB_TabAddReg.N2_ImpoFinColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N2_ImpoFin(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N2_ImpoFinColumn), dtDB_TabAddReg.N2_ImpoFinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N2_Aliq() As System.Decimal
            Get
                ' N2_Aliq reads ordinal 12. Its bolNegative overload below passes the flag through
                ' to GetFieldDec unchanged.
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N2_AliqColumn), dtDB_TabAddReg.N2_AliqColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(MyBase.Item(dtDB_TabAddReg.N2_AliqColumn), Value, dtDB_TabAddReg.N2_AliqColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N2_Aliq(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N2_AliqColumn), dtDB_TabAddReg.N2_AliqColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N2_AliqPart() As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N2_AliqPartColumn), dtDB_TabAddReg.N2_AliqPartColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(MyBase.Item(dtDB_TabAddReg.N2_AliqPartColumn), Value, dtDB_TabAddReg.N2_AliqPartColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N2_AliqPart(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N2_AliqPartColumn), dtDB_TabAddReg.N2_AliqPartColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N3_ImpoIni() As System.Decimal
            Get
                ' Bracket 3 reads ordinals 14 to 17, following 6 + 4 × (3 − 1) = 14 for its
                ' ImpoIni.
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N3_ImpoIniColumn), dtDB_TabAddReg.N3_ImpoIniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(MyBase.Item(dtDB_TabAddReg.N3_ImpoIniColumn), Value, dtDB_TabAddReg.N3_ImpoIniColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N3_ImpoIni(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N3_ImpoIniColumn), dtDB_TabAddReg.N3_ImpoIniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N3_ImpoFin() As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N3_ImpoFinColumn), dtDB_TabAddReg.N3_ImpoFinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(MyBase.Item(dtDB_TabAddReg.N3_ImpoFinColumn), Value, dtDB_TabAddReg.N3_ImpoFinColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N3_ImpoFin(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N3_ImpoFinColumn), dtDB_TabAddReg.N3_ImpoFinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N3_Aliq() As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N3_AliqColumn), dtDB_TabAddReg.N3_AliqColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(MyBase.Item(dtDB_TabAddReg.N3_AliqColumn), Value, dtDB_TabAddReg.N3_AliqColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N3_Aliq(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N3_AliqColumn), dtDB_TabAddReg.N3_AliqColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N3_AliqPart() As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N3_AliqPartColumn), dtDB_TabAddReg.N3_AliqPartColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(MyBase.Item(dtDB_TabAddReg.N3_AliqPartColumn), Value, dtDB_TabAddReg.N3_AliqPartColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N3_AliqPart(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N3_AliqPartColumn), dtDB_TabAddReg.N3_AliqPartColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N4_ImpoIni() As System.Decimal
            Get
                ' Bracket 4 reads ordinals 18 to 21.
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N4_ImpoIniColumn), dtDB_TabAddReg.N4_ImpoIniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(MyBase.Item(dtDB_TabAddReg.N4_ImpoIniColumn), Value, dtDB_TabAddReg.N4_ImpoIniColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N4_ImpoIni(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N4_ImpoIniColumn), dtDB_TabAddReg.N4_ImpoIniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N4_ImpoFin() As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N4_ImpoFinColumn), dtDB_TabAddReg.N4_ImpoFinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(MyBase.Item(dtDB_TabAddReg.N4_ImpoFinColumn), Value, dtDB_TabAddReg.N4_ImpoFinColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N4_ImpoFin(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N4_ImpoFinColumn), dtDB_TabAddReg.N4_ImpoFinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N4_Aliq() As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N4_AliqColumn), dtDB_TabAddReg.N4_AliqColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(MyBase.Item(dtDB_TabAddReg.N4_AliqColumn), Value, dtDB_TabAddReg.N4_AliqColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N4_Aliq(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N4_AliqColumn), dtDB_TabAddReg.N4_AliqColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N4_AliqPart() As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N4_AliqPartColumn), dtDB_TabAddReg.N4_AliqPartColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(MyBase.Item(dtDB_TabAddReg.N4_AliqPartColumn), Value, dtDB_TabAddReg.N4_AliqPartColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N4_AliqPart(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N4_AliqPartColumn), dtDB_TabAddReg.N4_AliqPartColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N5_ImpoIni() As System.Decimal
            Get
                ' Bracket 5 reads ordinals 22 to 25.
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N5_ImpoIniColumn), dtDB_TabAddReg.N5_ImpoIniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(MyBase.Item(dtDB_TabAddReg.N5_ImpoIniColumn), Value, dtDB_TabAddReg.N5_ImpoIniColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5_ImpoIni(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N5_ImpoIniColumn), dtDB_TabAddReg.N5_ImpoIniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N5_ImpoFin() As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N5_ImpoFinColumn), dtDB_TabAddReg.N5_ImpoFinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(MyBase.Item(dtDB_TabAddReg.N5_ImpoFinColumn), Value, dtDB_TabAddReg.N5_ImpoFinColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5_ImpoFin(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N5_ImpoFinColumn), dtDB_TabAddReg.N5_ImpoFinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N5_Aliq() As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N5_AliqColumn), dtDB_TabAddReg.N5_AliqColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(MyBase.Item(dtDB_TabAddReg.N5_AliqColumn), Value, dtDB_TabAddReg.N5_AliqColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5_Aliq(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N5_AliqColumn), dtDB_TabAddReg.N5_AliqColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N5_AliqPart() As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N5_AliqPartColumn), dtDB_TabAddReg.N5_AliqPartColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(MyBase.Item(dtDB_TabAddReg.N5_AliqPartColumn), Value, dtDB_TabAddReg.N5_AliqPartColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5_AliqPart(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N5_AliqPartColumn), dtDB_TabAddReg.N5_AliqPartColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N6_ImpoIni() As System.Decimal
            Get
                ' Bracket 6 reads ordinals 26 to 29.
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N6_ImpoIniColumn), dtDB_TabAddReg.N6_ImpoIniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(MyBase.Item(dtDB_TabAddReg.N6_ImpoIniColumn), Value, dtDB_TabAddReg.N6_ImpoIniColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N6_ImpoIni(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N6_ImpoIniColumn), dtDB_TabAddReg.N6_ImpoIniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N6_ImpoFin() As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N6_ImpoFinColumn), dtDB_TabAddReg.N6_ImpoFinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(MyBase.Item(dtDB_TabAddReg.N6_ImpoFinColumn), Value, dtDB_TabAddReg.N6_ImpoFinColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N6_ImpoFin(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N6_ImpoFinColumn), dtDB_TabAddReg.N6_ImpoFinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N6_Aliq() As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N6_AliqColumn), dtDB_TabAddReg.N6_AliqColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(MyBase.Item(dtDB_TabAddReg.N6_AliqColumn), Value, dtDB_TabAddReg.N6_AliqColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N6_Aliq(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N6_AliqColumn), dtDB_TabAddReg.N6_AliqColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N6_AliqPart() As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N6_AliqPartColumn), dtDB_TabAddReg.N6_AliqPartColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(MyBase.Item(dtDB_TabAddReg.N6_AliqPartColumn), Value, dtDB_TabAddReg.N6_AliqPartColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N6_AliqPart(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N6_AliqPartColumn), dtDB_TabAddReg.N6_AliqPartColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N7_ImpoIni() As System.Decimal
            Get
                ' Bracket 7 reads ordinals 30 to 33.
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N7_ImpoIniColumn), dtDB_TabAddReg.N7_ImpoIniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(MyBase.Item(dtDB_TabAddReg.N7_ImpoIniColumn), Value, dtDB_TabAddReg.N7_ImpoIniColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N7_ImpoIni(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N7_ImpoIniColumn), dtDB_TabAddReg.N7_ImpoIniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N7_ImpoFin() As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N7_ImpoFinColumn), dtDB_TabAddReg.N7_ImpoFinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(MyBase.Item(dtDB_TabAddReg.N7_ImpoFinColumn), Value, dtDB_TabAddReg.N7_ImpoFinColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N7_ImpoFin(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N7_ImpoFinColumn), dtDB_TabAddReg.N7_ImpoFinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N7_Aliq() As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N7_AliqColumn), dtDB_TabAddReg.N7_AliqColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(MyBase.Item(dtDB_TabAddReg.N7_AliqColumn), Value, dtDB_TabAddReg.N7_AliqColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N7_Aliq(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N7_AliqColumn), dtDB_TabAddReg.N7_AliqColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N7_AliqPart() As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N7_AliqPartColumn), dtDB_TabAddReg.N7_AliqPartColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(MyBase.Item(dtDB_TabAddReg.N7_AliqPartColumn), Value, dtDB_TabAddReg.N7_AliqPartColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N7_AliqPart(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N7_AliqPartColumn), dtDB_TabAddReg.N7_AliqPartColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N8_ImpoIni() As System.Decimal
            Get
                ' Bracket 8 reads ordinals 34 to 37 and is the last bracket. The table defines no
                ' ninth one.
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N8_ImpoIniColumn), dtDB_TabAddReg.N8_ImpoIniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(MyBase.Item(dtDB_TabAddReg.N8_ImpoIniColumn), Value, dtDB_TabAddReg.N8_ImpoIniColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N8_ImpoIni(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N8_ImpoIniColumn), dtDB_TabAddReg.N8_ImpoIniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N8_ImpoFin() As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N8_ImpoFinColumn), dtDB_TabAddReg.N8_ImpoFinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(MyBase.Item(dtDB_TabAddReg.N8_ImpoFinColumn), Value, dtDB_TabAddReg.N8_ImpoFinColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N8_ImpoFin(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N8_ImpoFinColumn), dtDB_TabAddReg.N8_ImpoFinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N8_Aliq() As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N8_AliqColumn), dtDB_TabAddReg.N8_AliqColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(MyBase.Item(dtDB_TabAddReg.N8_AliqColumn), Value, dtDB_TabAddReg.N8_AliqColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N8_Aliq(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N8_AliqColumn), dtDB_TabAddReg.N8_AliqColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N8_AliqPart() As System.Decimal
            Get
                ' N8_AliqPart at 37 is the last bracket column. The next ordinal, 38, belongs to
                ' N1_AddPrec and not to another bracket.
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N8_AliqPartColumn), dtDB_TabAddReg.N8_AliqPartColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(MyBase.Item(dtDB_TabAddReg.N8_AliqPartColumn), Value, dtDB_TabAddReg.N8_AliqPartColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N8_AliqPart(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N8_AliqPartColumn), dtDB_TabAddReg.N8_AliqPartColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The previous-year amounts for brackets 1 to 8. Their columns sit after all the
        ''' bracket columns in the table.
        ''' </summary>
        Public Property N1_AddPrec() As System.Decimal
            Get
                ' N1_AddPrec reads ordinal 38. For bracket n the AddPrec ordinal is 37 + n.
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N1_AddPrecColumn), dtDB_TabAddReg.N1_AddPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(MyBase.Item(dtDB_TabAddReg.N1_AddPrecColumn), Value, dtDB_TabAddReg.N1_AddPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N1_AddPrec(ByVal bolNegative As Boolean) As System.Decimal
            Get
                ' The bolNegative flag is handed to GetFieldDec as given. This row class adds no
                ' logic of its own around it.
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N1_AddPrecColumn), dtDB_TabAddReg.N1_AddPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N2_AddPrec() As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N2_AddPrecColumn), dtDB_TabAddReg.N2_AddPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(MyBase.Item(dtDB_TabAddReg.N2_AddPrecColumn), Value, dtDB_TabAddReg.N2_AddPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N2_AddPrec(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N2_AddPrecColumn), dtDB_TabAddReg.N2_AddPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N3_AddPrec() As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N3_AddPrecColumn), dtDB_TabAddReg.N3_AddPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(MyBase.Item(dtDB_TabAddReg.N3_AddPrecColumn), Value, dtDB_TabAddReg.N3_AddPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N3_AddPrec(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N3_AddPrecColumn), dtDB_TabAddReg.N3_AddPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N4_AddPrec() As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N4_AddPrecColumn), dtDB_TabAddReg.N4_AddPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(MyBase.Item(dtDB_TabAddReg.N4_AddPrecColumn), Value, dtDB_TabAddReg.N4_AddPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N4_AddPrec(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N4_AddPrecColumn), dtDB_TabAddReg.N4_AddPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N5_AddPrec() As System.Decimal
            Get
                ' N5_AddPrec reads ordinal 42, which is 37 + 5.
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N5_AddPrecColumn), dtDB_TabAddReg.N5_AddPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(MyBase.Item(dtDB_TabAddReg.N5_AddPrecColumn), Value, dtDB_TabAddReg.N5_AddPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5_AddPrec(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N5_AddPrecColumn), dtDB_TabAddReg.N5_AddPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N6_AddPrec() As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N6_AddPrecColumn), dtDB_TabAddReg.N6_AddPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(MyBase.Item(dtDB_TabAddReg.N6_AddPrecColumn), Value, dtDB_TabAddReg.N6_AddPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N6_AddPrec(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N6_AddPrecColumn), dtDB_TabAddReg.N6_AddPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N7_AddPrec() As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N7_AddPrecColumn), dtDB_TabAddReg.N7_AddPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(MyBase.Item(dtDB_TabAddReg.N7_AddPrecColumn), Value, dtDB_TabAddReg.N7_AddPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N7_AddPrec(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N7_AddPrecColumn), dtDB_TabAddReg.N7_AddPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N8_AddPrec() As System.Decimal
            Get
                ' N8_AddPrec reads ordinal 45, the last AddPrec column.
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N8_AddPrecColumn), dtDB_TabAddReg.N8_AddPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(MyBase.Item(dtDB_TabAddReg.N8_AddPrecColumn), Value, dtDB_TabAddReg.N8_AddPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N8_AddPrec(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N8_AddPrecColumn), dtDB_TabAddReg.N8_AddPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Manuale() As System.String
            Get
                ' Manuale reads the single-character column at ordinal 46.
                Return GetFieldString(MyBase.Item(dtDB_TabAddReg.ManualeColumn), dtDB_TabAddReg.ManualeColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(MyBase.Item(dtDB_TabAddReg.ManualeColumn), Value, dtDB_TabAddReg.ManualeColumn.ColumnName)
            End Set
        End Property

        Public Property DataVar() As System.String
            Get
                Return GetFieldString(MyBase.Item(dtDB_TabAddReg.DataVarColumn), dtDB_TabAddReg.DataVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                ' DataVar takes up to eight characters, so a value that fits here can be too long
                ' for DatVar.
                SetField(MyBase.Item(dtDB_TabAddReg.DataVarColumn), Value, dtDB_TabAddReg.DataVarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The previous-year partial amounts for brackets 1 to 8. Their columns come after
        ''' Manuale and DataVar.
        ''' </summary>
        Public Property N1_AddPrecPart() As System.Decimal
            Get
                ' N1_AddPrecPart reads ordinal 48. For bracket n the AddPrecPart ordinal is 47 +
                ' n.
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N1_AddPrecPartColumn), dtDB_TabAddReg.N1_AddPrecPartColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(MyBase.Item(dtDB_TabAddReg.N1_AddPrecPartColumn), Value, dtDB_TabAddReg.N1_AddPrecPartColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N1_AddPrecPart(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N1_AddPrecPartColumn), dtDB_TabAddReg.N1_AddPrecPartColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N2_AddPrecPart() As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N2_AddPrecPartColumn), dtDB_TabAddReg.N2_AddPrecPartColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(MyBase.Item(dtDB_TabAddReg.N2_AddPrecPartColumn), Value, dtDB_TabAddReg.N2_AddPrecPartColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N2_AddPrecPart(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N2_AddPrecPartColumn), dtDB_TabAddReg.N2_AddPrecPartColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N3_AddPrecPart() As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N3_AddPrecPartColumn), dtDB_TabAddReg.N3_AddPrecPartColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(MyBase.Item(dtDB_TabAddReg.N3_AddPrecPartColumn), Value, dtDB_TabAddReg.N3_AddPrecPartColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N3_AddPrecPart(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N3_AddPrecPartColumn), dtDB_TabAddReg.N3_AddPrecPartColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N4_AddPrecPart() As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N4_AddPrecPartColumn), dtDB_TabAddReg.N4_AddPrecPartColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(MyBase.Item(dtDB_TabAddReg.N4_AddPrecPartColumn), Value, dtDB_TabAddReg.N4_AddPrecPartColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N4_AddPrecPart(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N4_AddPrecPartColumn), dtDB_TabAddReg.N4_AddPrecPartColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N5_AddPrecPart() As System.Decimal
            Get
                ' N5_AddPrecPart reads ordinal 52, which is 47 + 5.
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N5_AddPrecPartColumn), dtDB_TabAddReg.N5_AddPrecPartColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(MyBase.Item(dtDB_TabAddReg.N5_AddPrecPartColumn), Value, dtDB_TabAddReg.N5_AddPrecPartColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5_AddPrecPart(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N5_AddPrecPartColumn), dtDB_TabAddReg.N5_AddPrecPartColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N6_AddPrecPart() As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N6_AddPrecPartColumn), dtDB_TabAddReg.N6_AddPrecPartColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(MyBase.Item(dtDB_TabAddReg.N6_AddPrecPartColumn), Value, dtDB_TabAddReg.N6_AddPrecPartColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N6_AddPrecPart(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N6_AddPrecPartColumn), dtDB_TabAddReg.N6_AddPrecPartColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N7_AddPrecPart() As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N7_AddPrecPartColumn), dtDB_TabAddReg.N7_AddPrecPartColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(MyBase.Item(dtDB_TabAddReg.N7_AddPrecPartColumn), Value, dtDB_TabAddReg.N7_AddPrecPartColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N7_AddPrecPart(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N7_AddPrecPartColumn), dtDB_TabAddReg.N7_AddPrecPartColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N8_AddPrecPart() As System.Decimal
            Get
                ' N8_AddPrecPart reads ordinal 55, the last decimal column before Sys_Identity.
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N8_AddPrecPartColumn), dtDB_TabAddReg.N8_AddPrecPartColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(MyBase.Item(dtDB_TabAddReg.N8_AddPrecPartColumn), Value, dtDB_TabAddReg.N8_AddPrecPartColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N8_AddPrecPart(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(MyBase.Item(dtDB_TabAddReg.N8_AddPrecPartColumn), dtDB_TabAddReg.N8_AddPrecPartColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The setter writes an explicit value over the one AutoIncrement assigned.
        ''' </summary>
        Public Property Sys_Identity() As System.Int32
            Get
                ' GetFieldInt takes no bolNegative flag. On a row in the table this column never
                ' holds DBNull, because the column rejects it.
                Return GetFieldInt(MyBase.Item(dtDB_TabAddReg.Sys_IdentityColumn), dtDB_TabAddReg.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                ' No unique constraint covers Sys_Identity, so writing a number that another row
                ' already holds is not rejected. Only CodReg is unique.
                SetField(MyBase.Item(dtDB_TabAddReg.Sys_IdentityColumn), Value, dtDB_TabAddReg.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
