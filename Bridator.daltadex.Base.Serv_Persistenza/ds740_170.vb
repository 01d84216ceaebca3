' Defines a typed DataSet holding one table, "740_170", whose rows expose eleven named columns as
' typed properties. A new instance builds the table and its columns in code. A deserialized
' instance rebuilds them from the "XmlSchema" string in the serialization info, then loads the row
' data. Each container (data set, table, row) caches references to the objects beneath it, so
' after any path that creates a new table or column set, InitVars must run before the cached
' fields are read. Rows are keyed by Codice through a primary-key unique constraint, which
' FindByKey relies on.
Imports System
Imports System.Data
Imports System.Xml
Imports System.IO
Imports System.Runtime.Serialization
Imports Bridator.Framework.Base.Serv_DefBase


<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_170
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the single typed table. It is set by InitClass or InitVars and is what
    ''' the _740_170 property returns.
    ''' </summary>
    Private dt740_170 As _740_170DataTable

    Public Sub New()
        MyBase.New()

        Call InitClass()

    End Sub

    ''' <summary>
    ''' Deserialization constructor. The schema must be in place before GetSerializationData loads
    ''' rows, so the tables are rebuilt first. If no schema string is stored, the default table from
    ''' InitClass is used instead.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New(info, context)

        Dim xds As String = CType(info.GetValue("XmlSchema", GetType(String)), String)

        If xds Is Nothing = False Then
            Dim ds As New Data.DataSet
            Dim reader As New XmlTextReader(New StringReader(xds))

            ds.ReadXmlSchema(reader)

            ' When the stored schema lacks this table, nothing is added and dt740_170 stays
            ' Nothing; the guard in InitVars covers that case.
            If ds.Tables("740_170") Is Nothing = False Then
                ' The typed table is added empty, with only its name. The following Merge fills in
                ' its columns and constraints, because it matches the schema table by name and
                ' adds whatever is missing.
                Tables.Add(New _740_170DataTable(ds.Tables("740_170")))
            End If

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints

            ' MissingSchemaAction.Add copies the schema's columns and constraints into the
            ' already-added typed table. Without this step, the typed table would have no columns
            ' when the data is loaded.
            Call Merge(ds, False, System.Data.MissingSchemaAction.Add)

            ' Runs after Merge so the column fields bind to the merged columns; binding earlier
            ' would leave them Nothing.
            Call InitVars()
        Else
            Call InitClass()
        End If

        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table field by name and then the table's own column fields. It is needed
    ''' whenever the table object was not created by InitClass, as in deserialization and Clone.
    ''' </summary>
    Friend Overloads Sub InitVars()
        dt740_170 = CType(Tables("740_170"), _740_170DataTable)

        If Not dt740_170 Is Nothing Then dt740_170.InitVars()

    End Sub

    ''' <summary>
    ''' Builds the default structure for a fresh instance: the data set's name, constraint checking
    ''' and one typed table with all its columns.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_170"

        ' With constraints enforced, adding a row whose Codice duplicates an existing one, or is
        ' null, raises an exception instead of being accepted.
        EnforceConstraints = True

        dt740_170 = New _740_170DataTable
        Tables.Add(dt740_170)

    End Sub


    ''' <summary>
    ''' Both overrides return False, so the base DataSet does not persist the Tables and Relations
    ''' collections as properties; the constructors recreate them.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Matches on the exact runtime type, not on subclasses. It returns the first such table, or
    ''' Nothing when none matches; here that means only _740_170DataTable can be found.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim tb As DataTable

        For Each tb In Tables
            If Object.Equals(tb.GetType(), objtype) Then
                Return CType(tb, DataTableBase)
            End If
        Next
        Return Nothing
    End Function


    Public ReadOnly Property _740_170() As _740_170DataTable
        Get
            Return dt740_170
        End Get
    End Property


    ''' <summary>
    ''' InitVars rebinds the copy's cached field to the copy's own table, so _740_170 on the clone
    ''' does not return the source's table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim ds As ds740_170 = DirectCast(MyBase.Clone, ds740_170)

        ds.InitVars()

        Return ds

    End Function

    ''' <summary>
    ''' Typed table. Its column fields are filled either by InitClass, which creates the columns, or
    ''' by InitVars, which looks them up by name in columns that already exist.
    ''' </summary>
    <Diagnostics.DebuggerStepThrough()> _
    Public Class _740_170DataTable
        Inherits DataTableBase
        Implements IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcCodice As DataColumn
        Private dcDescrizione As DataColumn
        Private dcRigo As DataColumn
        Private dcDetrazione As DataColumn
        Private dcDeduzione As DataColumn
        Private dcCodRigo As DataColumn
        Private dcSys_Identity As DataColumn

        ''' <summary>
        ''' Creates the columns itself and then sets the base-class settings. These settings match
        ''' the other constructor's, so keep the two in step when changing either.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_170")
            Call InitClass()

            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"

        End Sub
        ''' <summary>
        ''' Copies only the name of the given table; no columns are created here. The column fields
        ''' stay Nothing until InitVars runs after the columns have been merged in.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"

        End Sub

        ''' <summary>
        ''' The lookups are by column name. A column missing from the table leaves its field
        ''' Nothing, and the matching Row property then fails when used.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcCodice = Columns("Codice")
            dcDescrizione = Columns("Descrizione")
            dcRigo = Columns("Rigo")
            dcDetrazione = Columns("Detrazione")
            dcDeduzione = Columns("Deduzione")
            dcCodRigo = Columns("CodRigo")
            dcSys_Identity = Columns("Sys_Identity")

        End Sub

        ''' <summary>
        ''' All string columns carry a MaxLength, so assigning a longer value raises an exception.
        ''' For example, "ABCDEF" (six characters) is rejected by Codice, whose limit is 5.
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

            dcCodice = New DataColumn("Codice", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodice.MaxLength = 5
            ' Codice, Descrizione, Rigo and CodRigo are flagged "PK" in ExtendedProperties, but
            ' only Codice is in the unique constraint below. The flags on their own enforce
            ' nothing in the DataTable.
            dcCodice.ExtendedProperties.Add("PK", True)
            Columns.Add(dcCodice)

            dcDescrizione = New DataColumn("Descrizione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDescrizione.MaxLength = 45
            dcDescrizione.ExtendedProperties.Add("PK", True)
            Columns.Add(dcDescrizione)

            dcRigo = New DataColumn("Rigo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRigo.MaxLength = 5
            dcRigo.ExtendedProperties.Add("PK", True)
            Columns.Add(dcRigo)

            dcDetrazione = New DataColumn("Detrazione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDetrazione.MaxLength = 1
            Columns.Add(dcDetrazione)

            dcDeduzione = New DataColumn("Deduzione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDeduzione.MaxLength = 1
            Columns.Add(dcDeduzione)

            dcCodRigo = New DataColumn("CodRigo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodRigo.MaxLength = 3
            dcCodRigo.ExtendedProperties.Add("PK", True)
            Columns.Add(dcCodRigo)

            ' Auto-increment with seed 1 and step 1 numbers new rows 1, 2, 3 and onwards as they
            ' are created. AllowDBNull False means a row can never hold a null here.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)

            ' The final True makes Codice the table's primary key. That forbids nulls and
            ' duplicates in Codice and gives Rows.Find in FindByKey the key it searches.
            Dim uq As New UniqueConstraint("Uqc740_170", New DataColumn() {dcCodice}, True)
            Constraints.Add(uq)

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

        Public ReadOnly Property CodiceColumn() As DataColumn
            Get
                Return dcCodice
            End Get
        End Property

        Public ReadOnly Property DescrizioneColumn() As DataColumn
            Get
                Return dcDescrizione
            End Get
        End Property

        Public ReadOnly Property RigoColumn() As DataColumn
            Get
                Return dcRigo
            End Get
        End Property

        Public ReadOnly Property DetrazioneColumn() As DataColumn
            Get
                Return dcDetrazione
            End Get
        End Property

        Public ReadOnly Property DeduzioneColumn() As DataColumn
            Get
                Return dcDeduzione
            End Get
        End Property

        Public ReadOnly Property CodRigoColumn() As DataColumn
            Get
                Return dcCodRigo
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        ''' <summary>
        ''' Returns the live row count from Rows, including rows marked Deleted but not yet
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casting always succeeds because NewRowFromBuilder makes every row a _740_170Row. An
        ''' index outside 0 to Count - 1 raises an exception from Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_170Row
            Get
                Return CType(Rows(index), _740_170Row)
            End Get
        End Property

        ''' <summary>
        ''' The base Clone builds a new instance of this type and copies the schema. InitVars then
        ''' points the column fields at the copy's columns rather than the source's.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim dt As _740_170DataTable = CType(MyBase.Clone, _740_170DataTable)

            dt.InitVars()

            Return dt

        End Function

        ''' <summary>
        ''' The row comes back detached: it carries the default values and the next Sys_Identity
        ''' number, but it is not in the table until Add_740_170Row is called.
        ''' </summary>
        Public Function New_740_170Row() As _740_170Row
            Return CType(NewRow, _740_170Row)
        End Function

        ''' <summary>
        ''' Rows.Remove discards the row outright instead of marking it Deleted, so the removal does
        ''' not appear among the table's pending changes.
        ''' </summary>
        Public Sub Remove_740_170Row(ByVal row As _740_170Row)
            Rows.Remove(row)
        End Sub

        Public Sub Add_740_170Row(ByVal row As _740_170Row)
            Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' The base table calls this for every new row. Returning the typed row is what makes the
        ''' casts in Item, New_740_170Row and FindByKey valid.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_170Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_170Row)
        End Function

        ''' <summary>
        ''' Searches the primary key set by the Codice constraint. It returns Nothing when no row
        ''' has that Codice.
        ''' </summary>
        Public Function FindByKey(ByVal Codice As System.String) As _740_170Row
            Return CType(Rows.Find(New Object() {Codice}), _740_170Row)
        End Function

    End Class

    <Diagnostics.DebuggerStepThrough()> _
    Public Class _740_170Row
        Inherits DataRowBase

        ''' <summary>
        ''' Owning table, cached when the row is built, so each property can reach its column object
        ''' without a lookup.
        ''' </summary>
        Private dt740_170 As _740_170DataTable


        ''' <summary>
        ''' The builder ties the row to its table before the constructor body runs, so Me.Table is
        ''' already the typed table here.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_170 = CType(Me.Table, _740_170DataTable)
        End Sub


        ''' <summary>
        ''' Every property below follows one pattern: it passes the row's current value, or the new
        ''' value, together with the column's name to the DataRowBase helpers, which do the reading
        ''' and writing.
        ''' </summary>
        Public Property FLAG() As System.String
            Get
                Return GetFieldString(Me(dt740_170.FLAGColumn), dt740_170.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt740_170.FLAGColumn), Value, dt740_170.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As System.String
            Get
                Return GetFieldString(Me(dt740_170.DatVarColumn), dt740_170.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt740_170.DatVarColumn), Value, dt740_170.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As System.String
            Get
                Return GetFieldString(Me(dt740_170.OraVarColumn), dt740_170.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt740_170.OraVarColumn), Value, dt740_170.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As System.String
            Get
                Return GetFieldString(Me(dt740_170.FlagEditColumn), dt740_170.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt740_170.FlagEditColumn), Value, dt740_170.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property Codice() As System.String
            Get
                Return GetFieldString(Me(dt740_170.CodiceColumn), dt740_170.CodiceColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt740_170.CodiceColumn), Value, dt740_170.CodiceColumn.ColumnName)
            End Set
        End Property

        Public Property Descrizione() As System.String
            Get
                Return GetFieldString(Me(dt740_170.DescrizioneColumn), dt740_170.DescrizioneColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt740_170.DescrizioneColumn), Value, dt740_170.DescrizioneColumn.ColumnName)
            End Set
        End Property

        Public Property Rigo() As System.String
            Get
                Return GetFieldString(Me(dt740_170.RigoColumn), dt740_170.RigoColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt740_170.RigoColumn), Value, dt740_170.RigoColumn.ColumnName)
            End Set
        End Property

        Public Property Detrazione() As System.String
            Get
                Return GetFieldString(Me(dt740_170.DetrazioneColumn), dt740_170.DetrazioneColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt740_170.DetrazioneColumn), Value, dt740_170.DetrazioneColumn.ColumnName)
            End Set
        End Property

        Public Property Deduzione() As System.String
            Get
                Return GetFieldString(Me(dt740_170.DeduzioneColumn), dt740_170.DeduzioneColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt740_170.DeduzioneColumn), Value, dt740_170.DeduzioneColumn.ColumnName)
            End Set
        End Property

        Public Property CodRigo() As System.String
            Get
                Return GetFieldString(Me(dt740_170.CodRigoColumn), dt740_170.CodRigoColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt740_170.CodRigoColumn), Value, dt740_170.CodRigoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_Identity is normally filled by auto-increment. Assigning it by hand can collide with
        ''' numbers the table hands out later, since the sequence does not adjust.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return GetFieldInt(Me(dt740_170.Sys_IdentityColumn), dt740_170.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(dt740_170.Sys_IdentityColumn), Value, dt740_170.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

    End Class


End Class
