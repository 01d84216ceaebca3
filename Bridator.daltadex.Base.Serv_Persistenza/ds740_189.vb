' Defines a typed DataSet holding one table of fifteen typed columns, with a nested table class
' that builds and caches those columns and a nested row class that reads and writes each column
' through helper methods of its base row. A fresh instance builds the schema in InitClass. The
' serialization constructor instead rebuilds it from an XML schema string and then binds cached
' references with InitVars. Row properties depend on those cached references, so InitVars must
' follow any path that creates columns without InitClass, such as deserialization or cloning.
Option Strict Off
Option Explicit On

''' ************************************************************************
''' <summary>
' GENERATO AUTOMATICAMENTE DAL "Generatore Information Hiding" 
' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_189
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    ''' <summary>
    ''' Cached reference to the single table, set by InitClass or InitVars; it stays Nothing if the
    ''' deserialized schema has no table with this name, and the _740_189 property then returns
    ''' Nothing.
    ''' </summary>
    Private dt740_189 As _740_189DataTable

    ''' <summary>
    ''' Builds the full schema from scratch; InitVars is not needed here because InitClass assigns
    ''' the cached fields itself.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        '************************************************************************
        '* Invocazione a funzione generico per dataset
        '************************************************************************
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization path: the schema must exist before the rows are read, so the table and its
    ''' columns are rebuilt first and GetSerializationData runs last.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()

        Dim strSchema As String

        ' The schema arrives as an XML string and is parsed into a scratch DataSet, whose tables
        ' are only a template for this instance.
        strSchema = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If Not strSchema Is Nothing Then
            Dim ds As DataSet
            ds = New System.Data.DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table is created empty (the table constructor that takes a DataTable
            ' copies only its name), so its columns come from the Merge below, which adds them
            ' because MissingSchemaAction.Add is passed.
            If Not (ds.Tables("740_189") Is Nothing) Then
                Tables.Add(New _740_189DataTable(ds.Tables("740_189")))
            End If
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            ' Merging with preserveChanges False copies the scratch schema into the tables above,
            ' matching the typed table by name so it receives the columns instead of a duplicate
            ' plain table.
            Merge(ds, False, System.Data.MissingSchemaAction.Add)

            ' Columns now exist but the cached fields are still empty, so they are bound here;
            ' skipping this would leave every row property without its column.
            InitVars()
        Else
            InitClass()
        End If

        ' Loads the serialized rows into the tables built above, which is why this call comes
        ' after the schema is in place.
        MyBase.GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Re-binds the cached table field by name and, if the table exists, asks it to re-bind its own
    ''' column fields; used after deserialization and cloning.
    ''' </summary>
    Friend Sub InitVars()

        ' Tables(name) returns Nothing when no such table exists, and CType of Nothing stays
        ' Nothing, hence the check below.
        dt740_189 = CType(Tables("740_189"), _740_189DataTable)
        If Not (dt740_189 Is Nothing) Then
            dt740_189.InitVars()
        End If

    End Sub

    ''' <summary>
    ''' Creation path for a new instance: names the data set, turns on constraint checking so the
    ''' unique key is enforced on every add and change, and adds a table whose constructor builds
    ''' all columns.
    ''' </summary>
    Private Sub InitClass()

        '****************************************************************************
        '* Variabili a livello di oggetto e dichiarazione tabelle contenute
        '****************************************************************************
        DataSetName = "ds740_189"

        '************************************************************************
        '* Attiva il controllo dei vincoli di integrita'
        '************************************************************************
        EnforceConstraints = True

        '* Configurazione specifica tabella: 740_189
        dt740_189 = New _740_189DataTable
        Tables.Add(dt740_189)
    End Sub

    ''' <summary>
    ''' Returning False keeps design-time serialization from writing the Tables collection, since
    ''' the schema is rebuilt in code by the constructors.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as ShouldSerializeTables, for the Relations collection.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans the tables and returns the first whose runtime type exactly equals objtype; a subclass
    ''' does not match, and Nothing comes back when no table matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim Tbl As DataTable
        For Each Tbl In Tables
            ' For example, GetType(_740_189DataTable) returns the single table here, while
            ' GetType(DataTable) matches nothing because each table's runtime type is the typed
            ' class.
            If Object.Equals(Tbl.[GetType](), objtype) Then Return Tbl
        Next
        Return Nothing
    End Function

    '* Configurazione specifica tabella : 740_189
    Public ReadOnly Property _740_189() As _740_189DataTable
        Get
            Return dt740_189
        End Get
    End Property


    ''' <summary>
    ''' The base clone copies the schema into a new instance; InitVars then points that copy's
    ''' cached table field at its own table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_189 = CType(MyBase.Clone, ds740_189)

        cln.InitVars()

        Return cln
    End Function


    ''' <summary>
    ''' Typed table that creates the fifteen columns, keeps a field for each, and makes every row it
    ''' creates a _740_189Row so rows can reach these fields.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_189DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column references read by the row properties; filled by InitClass when building
        ''' new, or looked up by name in InitVars after deserialization or cloning.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcCodOnere As DataColumn
        Private dcOnereSpe As DataColumn
        Private dcOnereDic As DataColumn
        Private dcSpeAccoIrpef As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Builds columns immediately, then sets base-class properties for connection and update
        ''' order that are identical in both constructors.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_189")
            InitClass()

            '* Assegna il nome del database e l'anno per la gestione
            '* centralizzata e dinamica della connessione
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""

            '* Imposta l'ordine di aggiornamento per Copia Struttura DB
            OrdineAggiornamento = 0

            '* Programma creatore
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Takes only the name of the given table, not its columns; callers must add columns (here
        ''' by Merge) and then call InitVars before any row property is used.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            '* Assegna il nome del database e l'anno per la gestione
            '* centralizzata e dinamica della connessione
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""

            '* Imposta l'ordine di aggiornamento per Copia Struttura DB
            OrdineAggiornamento = 0

            '* Programma creatore
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Columns(name) returns Nothing for a missing column, so a schema lacking one of these
        ''' names leaves that field Nothing and the matching row property fails on use.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadreDic = Columns("ChiavePadreDic")
            dcChiavePadreCustom = Columns("ChiavePadreCustom")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcChiaveMov = Columns("ChiaveMov")
            dcCodOnere = Columns("CodOnere")
            dcOnereSpe = Columns("OnereSpe")
            dcOnereDic = Columns("OnereDic")
            dcSpeAccoIrpef = Columns("SpeAccoIrpef")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Adds columns in a fixed order with length limits, then sets a unique constraint over
        ''' ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov and Sys_NumArc flagged as
        ''' primary key; that constraint is what FindByKey searches. The "PK" extended properties
        ''' are separate column metadata and do not by themselves form that key.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength makes assigning a longer string throw; for example a two-character value
            ' here is rejected, as a five-character value would be in the four-character columns
            ' below.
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
            ' Extended properties travel with the column schema and are read by other code; the
            ' DataTable itself ignores them.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveMov)
            dcCodOnere = New DataColumn("CodOnere", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            dcCodOnere.ExtendedProperties.Add("PK", True)
            Columns.Add(dcCodOnere)
            dcOnereSpe = New DataColumn("OnereSpe", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcOnereSpe)
            dcOnereDic = New DataColumn("OnereDic", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcOnereDic)
            dcSpeAccoIrpef = New DataColumn("SpeAccoIrpef", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSpeAccoIrpef)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)
            ' Auto-increment from seed 1 with step 1: the first row created gets 1, the next 2,
            ' and so on, assigned when NewRow is called, not when the row is added.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            ' AllowDBNull False with no default means a row without a value here is rejected when
            ' added, so callers must set Sys_NumDic first.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)
            '****************************************************************************
            '* Imposta le chiavi primarie 
            '****************************************************************************
            Constraints.Add(New System.Data.UniqueConstraint("Uqc740_189", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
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
        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property
        Public ReadOnly Property CodOnereColumn() As DataColumn
            Get
                Return dcCodOnere
            End Get
        End Property
        Public ReadOnly Property OnereSpeColumn() As DataColumn
            Get
                Return dcOnereSpe
            End Get
        End Property
        Public ReadOnly Property OnereDicColumn() As DataColumn
            Get
                Return dcOnereDic
            End Get
        End Property
        Public ReadOnly Property SpeAccoIrpefColumn() As DataColumn
            Get
                Return dcSpeAccoIrpef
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
        ''' Counts every row in the collection, including rows marked deleted but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Default property, so table(i) returns the i-th row already cast to the typed row; an
        ''' index outside 0 to Count-1 throws.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_189Row
            Get
                Return CType(Rows(index), _740_189Row)
            End Get
        End Property

        ''' <summary>
        ''' Same re-binding as the data set's Clone: the copied table's column fields must point at
        ''' its own columns.
        ''' </summary>
        Public Overloads Overrides Function Clone() As DataTable
            Dim cln As _740_189DataTable = CType(MyBase.Clone, _740_189DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The row comes from NewRowFromBuilder, so it is typed, but it stays detached until passed
        ''' to Add_740_189Row.
        ''' </summary>
        Public Function New_740_189Row() As _740_189Row
            Return CType(NewRow, _740_189Row)
        End Function

        Public Sub Remove_740_189Row(ByVal row As _740_189Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the unique key and the non-null columns; a duplicate of all five key
        ''' values throws while constraints are enforced.
        ''' </summary>
        Public Sub Add_740_189Row(ByVal row As _740_189Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Yields rows as plain objects; each one is a _740_189Row because of NewRowFromBuilder.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator
        End Function


        ''' <summary>
        ''' The two overrides below make every row the table creates, including those loaded by
        ''' Merge or deserialization, an instance of _740_189Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _740_189Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_189Row)
        End Function

        ''' <summary>
        ''' Argument order must match the constraint's column order; returns Nothing when no row has
        ''' all five values. For example, FindByKey("A","B","C","D","E") finds only the row whose
        ''' ChiavePadreDic is "A", ChiavePadreCustom "B", ChiaveCustom "C", ChiaveMov "D" and
        ''' Sys_NumArc "E".
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_189Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_189Row)
        End Function

    End Class


    ''' <summary>
    ''' Typed row whose properties pass the current cell value and the column name to getter helpers
    ''' of the base row, and the new value to its SetField.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_189Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The owning table, kept so each property can reach the cached column fields.
        ''' </summary>
        Private dt740_189 As _740_189DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Cached once at construction; the table's column fields must already be bound, by
            ' InitClass or InitVars, before any property below is used.
            dt740_189 = CType(Table, _740_189DataTable)
        End Sub

        Public Property FLAG() As System.String
            Get
                Return GetFieldString(Me(dt740_189.FLAGColumn), dt740_189.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt740_189.FLAGColumn), Value, dt740_189.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As System.String
            Get
                Return GetFieldString(Me(dt740_189.DatVarColumn), dt740_189.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt740_189.DatVarColumn), Value, dt740_189.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As System.String
            Get
                Return GetFieldString(Me(dt740_189.OraVarColumn), dt740_189.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt740_189.OraVarColumn), Value, dt740_189.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As System.String
            Get
                Return GetFieldString(Me(dt740_189.FlagEditColumn), dt740_189.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt740_189.FlagEditColumn), Value, dt740_189.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreDic() As System.String
            Get
                Return GetFieldString(Me(dt740_189.ChiavePadreDicColumn), dt740_189.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt740_189.ChiavePadreDicColumn), Value, dt740_189.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreCustom() As System.String
            Get
                Return GetFieldString(Me(dt740_189.ChiavePadreCustomColumn), dt740_189.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt740_189.ChiavePadreCustomColumn), Value, dt740_189.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As System.String
            Get
                Return GetFieldString(Me(dt740_189.ChiaveCustomColumn), dt740_189.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt740_189.ChiaveCustomColumn), Value, dt740_189.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveMov() As System.String
            Get
                Return GetFieldString(Me(dt740_189.ChiaveMovColumn), dt740_189.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt740_189.ChiaveMovColumn), Value, dt740_189.ChiaveMovColumn.ColumnName)
            End Set
        End Property
        Public Property CodOnere() As System.Int16
            Get
                Return GetFieldShort(Me(dt740_189.CodOnereColumn), dt740_189.CodOnereColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                SetField(Me(dt740_189.CodOnereColumn), Value, dt740_189.CodOnereColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The parameterless getter always passes False as the flag; the overload further down lets
        ''' the caller choose it.
        ''' </summary>
        Public Property OnereSpe() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_189.OnereSpeColumn), dt740_189.OnereSpeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt740_189.OnereSpeColumn), Value, dt740_189.OnereSpeColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only variant that forwards the caller's flag to the base getter helper unchanged.
        ''' </summary>
        Public ReadOnly Property OnereSpe(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_189.OnereSpeColumn), dt740_189.OnereSpeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property OnereDic() As System.Decimal
            Get
                Return GetFieldDec(Me(dt740_189.OnereDicColumn), dt740_189.OnereDicColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dt740_189.OnereDicColumn), Value, dt740_189.OnereDicColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only variant that forwards the caller's flag to the base getter helper, as for
        ''' OnereSpe.
        ''' </summary>
        Public ReadOnly Property OnereDic(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dt740_189.OnereDicColumn), dt740_189.OnereDicColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeAccoIrpef() As System.Int64
            Get
                Return GetFieldlong(Me(dt740_189.SpeAccoIrpefColumn), dt740_189.SpeAccoIrpefColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt740_189.SpeAccoIrpefColumn), Value, dt740_189.SpeAccoIrpefColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only variant that forwards the caller's flag to the base getter helper, as for
        ''' OnereSpe.
        ''' </summary>
        Public ReadOnly Property SpeAccoIrpef(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt740_189.SpeAccoIrpefColumn), dt740_189.SpeAccoIrpefColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As System.String
            Get
                Return GetFieldString(Me(dt740_189.Sys_NumArcColumn), dt740_189.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt740_189.Sys_NumArcColumn), Value, dt740_189.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Assigning a value replaces the auto-increment number the row received when it was
        ''' created.
        ''' </summary>
        Public Property Sys_Identity() As System.Int32
            Get
                Return GetFieldInt(Me(dt740_189.Sys_IdentityColumn), dt740_189.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                SetField(Me(dt740_189.Sys_IdentityColumn), Value, dt740_189.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Must be set before the row is added, since the column does not accept null.
        ''' </summary>
        Public Property Sys_NumDic() As System.Int32
            Get
                Return GetFieldInt(Me(dt740_189.Sys_NumDicColumn), dt740_189.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                SetField(Me(dt740_189.Sys_NumDicColumn), Value, dt740_189.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
