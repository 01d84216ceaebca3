Option Strict Off
Option Explicit On 
''' <summary>
''' DebuggerStepThrough makes the debugger step over these members, so a breakpoint inside them is
''' needed to stop here.
''' </summary>
<System.Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_219
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    ''' <summary>
    ''' Cached reference to the single typed table. Every path that rebuilds Tables must refresh it
    ''' through InitVars, or the _740_219 property keeps pointing at the old table.
    ''' </summary>
    Private dt740_219 As _740_219DataTable
    
    ''' <summary>
    ''' Builds a set that is usable at once. InitClass creates the typed table with its full column
    ''' list and key, and it assigns both cached references directly, so this path needs no InitVars
    ''' call.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' Nothing else touches Tables on this path, so after this call the set holds exactly one
        ' table, named 740_219, with 55 columns, one unique constraint and no rows.
        InitClass
    End Sub
    
    ''' <summary>
    ''' Deserialization constructor. The schema travels as a string under the key "XmlSchema", and
    ''' the row data is read separately by GetSerializationData at the end. When no schema string is
    ''' present, the default schema from InitClass is built instead, so the data still has columns
    ''' to load into.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' Holds the schema text read from info. It is Nothing only when the stored entry itself is
        ' Nothing, and that is the one value that sends control to the Else branch.
        Dim strSchema As String
        Dim ds As System.Data.DataSet
        ' SerializationInfo.GetValue throws SerializationException when no entry named XmlSchema
        ' exists at all. The Else branch is therefore reached only when the entry is present but
        ' holds Nothing.
        strSchema = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
        ' A stream without a schema string takes the Else branch, and the data is then loaded
        ' against the default schema.
        If (Not (strSchema) Is Nothing) Then
            ' Scratch set used only to parse the schema text. None of its table objects are added
            ' to this set: a new typed table takes just a name from it, and the columns are copied
            ' over by the Merge.
            ds = New System.Data.DataSet
            ' ReadXmlSchema reads schema only, never rows. Text that is not a well-formed schema
            ' makes it throw here, before any table has been added to this set.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The lookup uses the same name the typed table gives itself in its parameterless
            ' constructor. If the received schema calls its table something else, no typed table
            ' is created, and InitVars later leaves the cached reference as Nothing.
            If (Not (ds.Tables("740_219")) Is Nothing) Then
                ' This table constructor copies only the table name and adds no columns. The
                ' columns arrive through the Merge below, which is why the empty typed table must
                ' be in Tables before Merge runs.
                MyBase.Tables.Add(New _740_219DataTable(ds.Tables("740_219")))
            End If
            ' Name and EnforceConstraints are taken from the received schema, not forced to the
            ' InitClass values, so a stream sent with constraints off stays that way after
            ' loading.
            MyBase.DataSetName = ds.DataSetName
            ' When the sender had constraints off, they stay off here. A duplicate ChiavePadre
            ' loaded in that state is only reported when EnforceConstraints is later set to True,
            ' and that assignment then raises ConstraintException.
            MyBase.EnforceConstraints = ds.EnforceConstraints
            ' preserveChanges is False and MissingSchemaAction.Add lets the merge add every column
            ' of the received schema to the empty typed table. It also adds any other table in
            ' that schema as a plain DataTable, which GetTabellaByType can then return only if its
            ' exact type is asked for.
            MyBase.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            ' Must follow the Merge. Before the merge the typed table has no columns, so every
            ' name lookup in the table's InitVars would leave its field as Nothing and each row
            ' accessor would then fail on ColumnName.
            Me.InitVars
        Else
            ' With no schema to read, the default table and constraint are built here.
            Me.InitClass
        End If
        ' Loads the serialized row data into the tables that now exist. It runs after either
        ' branch has put the schema in place, so the rows have columns to fill.
        MyBase.GetSerializationData(info, context)
    End Sub
    
    ''' <summary>
    ''' Rebinds the set's cached table reference after Tables has been filled some way other than
    ''' InitClass; the deserialization constructor and Clone both call it. It finds the table by the
    ''' name 740_219 and then has that table rebind its own column fields, so both levels of cache
    ''' are refreshed together.
    ''' </summary>
    Friend Sub InitVars()
        ' Nothing when there is no table named "740_219". If such a table exists but is a plain
        ' DataTable and not the typed class, the CType throws InvalidCastException.
        Me.dt740_219 = CType(MyBase.Tables("740_219"),_740_219DataTable)
        ' The Nothing check lets a set whose schema held no table of that name finish
        ' construction. The table-level InitVars is then skipped.
        If (Not (Me.dt740_219) Is Nothing) Then
            ' Needed because a table built by the schema-based constructor never runs its own
            ' InitClass. Without this call every column field of that table would still be Nothing
            ' after the merge.
            Me.dt740_219.InitVars
        End If
        
    End Sub
    
    ''' <summary>
    ''' Called by the parameterless constructor, and by the deserialization constructor when the
    ''' schema entry is Nothing. It expects Tables to hold no table named 740_219 yet; if one is
    ''' present, Tables.Add throws DuplicateNameException.
    ''' </summary>
    Private Sub InitClass()
        ' The name and constraint setting used when the set is built fresh. On the deserialization
        ' path both are taken from the received schema instead.
        MyBase.DataSetName = "ds740_219"
        ' With constraints enforced, the unique key on ChiavePadre is checked on every add and key
        ' change, not deferred.
        MyBase.EnforceConstraints = true
        ' The parameterless table constructor runs the table's own InitClass, so the table arrives
        ' here with all 55 columns and its unique key already in place.
        Me.dt740_219 = New _740_219DataTable
        ' Adding the table to this set puts its unique key under the set-level EnforceConstraints
        ' setting chosen above.
        MyBase.Tables.Add(Me.dt740_219)
        
    End Sub
    
    ''' <summary>
    ''' Returning False keeps designer serialization from writing the Tables collection. The tables
    ''' are rebuilt by InitClass or from the "XmlSchema" entry instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Same as for Tables: the relations are not written as a property, and this set defines none
    ''' of its own.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Matches on exact runtime type, so a subclass of objtype is not found. Returns the first
    ''' table that matches, and Nothing when none does or Tables is empty. If the matched table does
    ''' not derive from DataTableBase, the CType throws InvalidCastException.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim dt As System.Data.DataTable
        ' Walks Tables in collection order. On a set built by InitClass there is one entry, so
        ' passing GetType(ds740_219._740_219DataTable) returns that table. Passing
        ' GetType(DataTableBase), or Nothing, matches no entry, and the loop falls through to the
        ' final Return.
        For Each dt In Tables
            ' With two arguments this is the shared Object.Equals, comparing the two Type objects
            ' for identity, not for assignability.
            If Equals(dt.GetType(), objtype) Then
                ' The cast is to the base type DataTableBase. A caller that needs the typed
                ' members, such as FindByKey, has to cast the result again to _740_219DataTable.
                Return CType(dt, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next dt
        
        ' Nothing means no table in Tables has exactly objtype as its type.
        Return Nothing
    End Function
    
    ''' <summary>
    ''' Returns Nothing after deserialization when the received schema held no table named
    ''' "740_219". Callers using the streaming constructor path cannot assume a table is always
    ''' present.
    ''' </summary>
    Public ReadOnly Property _740_219() As _740_219DataTable
        Get
            ' Returns the cached field, not a fresh lookup in Tables. If the table is removed from
            ' Tables, this property still returns the removed table until InitVars runs again.
            Return Me.dt740_219
        End Get
    End Property
    
    ''' <summary>
    ''' MyBase.Clone copies structure only, with no rows. InitVars then rebinds the cached table
    ''' field by name, so the clone's _740_219 property returns the clone's own table and not
    ''' whatever the field held after construction.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        ' Typed as ds740_219 so that InitVars, which this class declares and the base DataSet
        ' lacks, can be called on the copy.
        Dim cln As ds740_219
        cln = CType(MyBase.Clone,ds740_219)
        ' Must run before the copy is returned. Callers that read cln._740_219 or a row property
        ' right after Clone rely on the table field being rebound, and through the table's
        ' InitVars, the column fields too.
        cln.InitVars
        Return cln
    End Function
    
    ''' <summary>
    ''' Typed wrapper over one table. Private fields cache each DataColumn, InitClass creates them,
    ''' InitVars rebinds them by name, and the row class reads them through the Column properties.
    ''' Implementing IEnumerable lets For Each run directly over the table and yield its rows.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_219DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' One private field per column, 55 in all, each exposed through a read-only Column
        ''' property. The fields are assigned only in InitClass and InitVars, so both must be edited
        ''' together when a column is added or renamed.
        ''' </summary>
        Private dcFLAG As System.Data.DataColumn
        
        ''' <summary>
        ''' DatVar, OraVar and FlagEdit are the String columns other than FLAG and the key. Each has
        ''' a MaxLength set in InitClass.
        ''' </summary>
        Private dcDatVar As System.Data.DataColumn
        
        Private dcOraVar As System.Data.DataColumn
        
        Private dcFlagEdit As System.Data.DataColumn
        
        ''' <summary>
        ''' Field for the key column. ChiavePadre is the only column in the unique constraint, so
        ''' FindByKey and every duplicate-key check depend on this field being bound.
        ''' </summary>
        Private dcChiavePadre As System.Data.DataColumn
        
        ''' <summary>
        ''' First of 49 Decimal fields. Every one of them is paired with a settable property and a
        ''' read-only bolNegative overload in the row class.
        ''' </summary>
        Private dcN1_E_ImpoIni As System.Data.DataColumn
        
        Private dcN1_E_ImpoFin As System.Data.DataColumn
        
        Private dcN1_E_Detraz As System.Data.DataColumn
        
        Private dcN2_E_ImpoIni As System.Data.DataColumn
        
        Private dcN2_E_ImpoFin As System.Data.DataColumn
        
        Private dcN2_E_Detraz As System.Data.DataColumn
        
        Private dcN3_E_ImpoIni As System.Data.DataColumn
        
        Private dcN3_E_ImpoFin As System.Data.DataColumn
        
        Private dcN3_E_Detraz As System.Data.DataColumn
        
        Private dcN1_E_DetraLim As System.Data.DataColumn
        
        ''' <summary>
        ''' Ten Decimal fields, Filler01 to Filler10, declared and added in numeric order.
        ''' </summary>
        Private dcFiller01 As System.Data.DataColumn
        
        Private dcFiller02 As System.Data.DataColumn
        
        Private dcFiller03 As System.Data.DataColumn
        
        Private dcFiller04 As System.Data.DataColumn
        
        Private dcFiller05 As System.Data.DataColumn
        
        Private dcFiller06 As System.Data.DataColumn
        
        Private dcFiller07 As System.Data.DataColumn
        
        Private dcFiller08 As System.Data.DataColumn
        
        Private dcFiller09 As System.Data.DataColumn
        
        Private dcFiller10 As System.Data.DataColumn
        
        ''' <summary>
        ''' The UltPenSup block has Ini, Fin and total fields for each of N1, N2 and N3. It is
        ''' followed by N1_E_UltPenSupLim, which has no N2 or N3 counterpart in this table.
        ''' </summary>
        Private dcN1_E_UltPenSupIni As System.Data.DataColumn
        
        Private dcN1_E_UltPenSupFin As System.Data.DataColumn
        
        Private dcN1_E_UltPenSup As System.Data.DataColumn
        
        Private dcN2_E_UltPenSupIni As System.Data.DataColumn
        
        Private dcN2_E_UltPenSupFin As System.Data.DataColumn
        
        Private dcN2_E_UltPenSup As System.Data.DataColumn
        
        Private dcN3_E_UltPenSupIni As System.Data.DataColumn
        
        Private dcN3_E_UltPenSupFin As System.Data.DataColumn
        
        Private dcN3_E_UltPenSup As System.Data.DataColumn
        
        Private dcN1_E_UltPenSupLim As System.Data.DataColumn
        
        ''' <summary>
        ''' Only the N1 and N2 DetAltRed groups are declared here. The N3 group is declared near the
        ''' end of the fields, after N1_E_DetraMinTD, and InitClass adds it in that same late
        ''' position.
        ''' </summary>
        Private dcN1_E_DetAltRedIni As System.Data.DataColumn
        
        Private dcN1_E_DedAltRedFin As System.Data.DataColumn
        
        Private dcN1_E_DedAltRed As System.Data.DataColumn
        
        Private dcN2_E_DetAltRedIni As System.Data.DataColumn
        
        Private dcN2_E_DedAltRedFin As System.Data.DataColumn
        
        Private dcN2_E_DedAltRed As System.Data.DataColumn
        
        ''' <summary>
        ''' AssePerio block: three fields for each of N1, N2 and N3, in Ini, Fin, total order.
        ''' </summary>
        Private dcN1_E_AssePerioIni As System.Data.DataColumn
        
        Private dcN1_E_AssePerioFin As System.Data.DataColumn
        
        Private dcN1_E_AssePerio As System.Data.DataColumn
        
        Private dcN2_E_AssePerioIni As System.Data.DataColumn
        
        Private dcN2_E_AssePerioFin As System.Data.DataColumn
        
        Private dcN2_E_AssePerio As System.Data.DataColumn
        
        Private dcN3_E_AssePerioIni As System.Data.DataColumn
        
        Private dcN3_E_AssePerioFin As System.Data.DataColumn
        
        Private dcN3_E_AssePerio As System.Data.DataColumn
        
        ''' <summary>
        ''' N1_E_DetraMinTD has no N2 or N3 counterpart. Together with N1_E_DetraLim and
        ''' N1_E_UltPenSupLim, it is one of three N1-only Decimal columns.
        ''' </summary>
        Private dcN1_E_DetraMinTD As System.Data.DataColumn
        
        Private dcN3_E_DetAltRedIni As System.Data.DataColumn
        
        Private dcN3_E_DedAltRedFin As System.Data.DataColumn
        
        Private dcN3_E_DedAltRed As System.Data.DataColumn
        
        ''' <summary>
        ''' The only Int32 column. It is also the only column other than the key whose nulls are
        ''' rejected, because InitClass sets AllowDBNull False on it; the key becomes non-nullable
        ''' through the primary-key flag instead.
        ''' </summary>
        Private dcSys_Identity As System.Data.DataColumn
        
        ''' <summary>
        ''' Builds the full schema through InitClass before setting the base properties. The same
        ''' base values are repeated in the schema-based constructor and must be kept in step with
        ''' it.
        ''' </summary>
        Friend Sub New()
            ' The name passed here is the key the set uses to find this table, both when
            ' deserializing and in InitVars. If it is renamed here but not in those
            ' Tables("740_219") lookups, the set's _740_219 property becomes Nothing after every
            ' Clone or deserialization.
            MyBase.New("740_219")
            ' Creates the schema immediately. A table made here has 55 columns, one constraint and
            ' a Count of 0 before it is added to any set.
            Me.InitClass
            ' NomeDatabase and YearForDbUnico are plain strings set identically in both
            ' constructors. A new value has to be changed in both places.
            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
            
        End Sub
        
        ''' <summary>
        ''' Used only when a table is rebuilt from a received schema. It deliberately skips
        ''' InitClass, so the columns, the "PK" marker and the unique constraint depend on what the
        ''' merge brings. The base settings must match the parameterless constructor, so both paths
        ''' produce equivalent tables.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            ' Reads only TableName from the passed table and ignores its columns, rows and
            ' constraints. Passing Nothing makes table.TableName throw NullReferenceException
            ' before the base constructor is entered.
            MyBase.New(table.TableName)
            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
            
        End Sub
        
        ''' <summary>
        ''' Rebinds every cached column field by column name. A name the table lacks leaves its
        ''' field as Nothing, and the matching row property then throws when it reads ColumnName.
        ''' These strings must therefore stay identical to the names given in InitClass.
        ''' </summary>
        Friend Sub InitVars()
            ' These lookups go by name, not by ordinal, so a received schema that orders the
            ' columns differently from InitClass still binds every field to the right column.
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            ' If the received schema lacks ChiavePadre, this field stays Nothing. No primary key
            ' can then exist on the table, so FindByKey fails as well.
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcN1_E_ImpoIni = MyBase.Columns("N1_E_ImpoIni")
            Me.dcN1_E_ImpoFin = MyBase.Columns("N1_E_ImpoFin")
            Me.dcN1_E_Detraz = MyBase.Columns("N1_E_Detraz")
            Me.dcN2_E_ImpoIni = MyBase.Columns("N2_E_ImpoIni")
            Me.dcN2_E_ImpoFin = MyBase.Columns("N2_E_ImpoFin")
            Me.dcN2_E_Detraz = MyBase.Columns("N2_E_Detraz")
            Me.dcN3_E_ImpoIni = MyBase.Columns("N3_E_ImpoIni")
            Me.dcN3_E_ImpoFin = MyBase.Columns("N3_E_ImpoFin")
            Me.dcN3_E_Detraz = MyBase.Columns("N3_E_Detraz")
            Me.dcN1_E_DetraLim = MyBase.Columns("N1_E_DetraLim")
            Me.dcFiller01 = MyBase.Columns("Filler01")
            Me.dcFiller02 = MyBase.Columns("Filler02")
            Me.dcFiller03 = MyBase.Columns("Filler03")
            Me.dcFiller04 = MyBase.Columns("Filler04")
            Me.dcFiller05 = MyBase.Columns("Filler05")
            Me.dcFiller06 = MyBase.Columns("Filler06")
            Me.dcFiller07 = MyBase.Columns("Filler07")
            Me.dcFiller08 = MyBase.Columns("Filler08")
            Me.dcFiller09 = MyBase.Columns("Filler09")
            Me.dcFiller10 = MyBase.Columns("Filler10")
            Me.dcN1_E_UltPenSupIni = MyBase.Columns("N1_E_UltPenSupIni")
            Me.dcN1_E_UltPenSupFin = MyBase.Columns("N1_E_UltPenSupFin")
            Me.dcN1_E_UltPenSup = MyBase.Columns("N1_E_UltPenSup")
            Me.dcN2_E_UltPenSupIni = MyBase.Columns("N2_E_UltPenSupIni")
            Me.dcN2_E_UltPenSupFin = MyBase.Columns("N2_E_UltPenSupFin")
            Me.dcN2_E_UltPenSup = MyBase.Columns("N2_E_UltPenSup")
            Me.dcN3_E_UltPenSupIni = MyBase.Columns("N3_E_UltPenSupIni")
            Me.dcN3_E_UltPenSupFin = MyBase.Columns("N3_E_UltPenSupFin")
            Me.dcN3_E_UltPenSup = MyBase.Columns("N3_E_UltPenSup")
            Me.dcN1_E_UltPenSupLim = MyBase.Columns("N1_E_UltPenSupLim")
            Me.dcN1_E_DetAltRedIni = MyBase.Columns("N1_E_DetAltRedIni")
            Me.dcN1_E_DedAltRedFin = MyBase.Columns("N1_E_DedAltRedFin")
            Me.dcN1_E_DedAltRed = MyBase.Columns("N1_E_DedAltRed")
            Me.dcN2_E_DetAltRedIni = MyBase.Columns("N2_E_DetAltRedIni")
            Me.dcN2_E_DedAltRedFin = MyBase.Columns("N2_E_DedAltRedFin")
            Me.dcN2_E_DedAltRed = MyBase.Columns("N2_E_DedAltRed")
            Me.dcN1_E_AssePerioIni = MyBase.Columns("N1_E_AssePerioIni")
            Me.dcN1_E_AssePerioFin = MyBase.Columns("N1_E_AssePerioFin")
            Me.dcN1_E_AssePerio = MyBase.Columns("N1_E_AssePerio")
            Me.dcN2_E_AssePerioIni = MyBase.Columns("N2_E_AssePerioIni")
            Me.dcN2_E_AssePerioFin = MyBase.Columns("N2_E_AssePerioFin")
            Me.dcN2_E_AssePerio = MyBase.Columns("N2_E_AssePerio")
            Me.dcN3_E_AssePerioIni = MyBase.Columns("N3_E_AssePerioIni")
            Me.dcN3_E_AssePerioFin = MyBase.Columns("N3_E_AssePerioFin")
            Me.dcN3_E_AssePerio = MyBase.Columns("N3_E_AssePerio")
            Me.dcN1_E_DetraMinTD = MyBase.Columns("N1_E_DetraMinTD")
            Me.dcN3_E_DetAltRedIni = MyBase.Columns("N3_E_DetAltRedIni")
            Me.dcN3_E_DedAltRedFin = MyBase.Columns("N3_E_DedAltRedFin")
            Me.dcN3_E_DedAltRed = MyBase.Columns("N3_E_DedAltRed")
            ' Bound by name like the others. On the schema path, this column's AutoIncrement, seed
            ' and step come from the merged schema, because InitClass does not run there.
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
        End Sub
        
        ''' <summary>
        ''' Defines the schema in code. For each column it creates a DataColumn, sets any length or
        ''' increment settings, adds the column to Columns and keeps the reference in its field;
        ''' last, it adds the single unique key. Columns.Add throws DuplicateNameException for a
        ''' name already present, so this runs once per table, from the parameterless constructor
        ''' only.
        ''' </summary>
        Private Sub InitClass()
            ' Element mapping makes each column an XML element when the table is written as XML.
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' At most one character: "A" is accepted, "AB" is not.
            Me.dcFLAG.MaxLength = 1
            ' Add order fixes the ordinals: FLAG is 0, DatVar 1, OraVar 2, FlagEdit 3 and
            ' ChiavePadre 4.
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is enforced when a value is stored. Assigning a 7-character string to
            ' DatVar, or a 5-character one to OraVar, throws ArgumentException, and the same
            ' applies to the 1-character FLAG and FlagEdit and the 3-character ChiavePadre.
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Three characters at most, so a key such as "001" fits. FindByKey with a longer
            ' string compares values without checking length and returns Nothing.
            Me.dcChiavePadre.MaxLength = 3
            ' The "PK" extended property is only a marker carried on the column for whatever code
            ' reads ExtendedProperties. ADO.NET itself does not enforce it; the key is enforced by
            ' the unique constraint added at the end of InitClass.
            Me.dcChiavePadre.ExtendedProperties.Add("PK", true)
            
            ' The key column has to be in Columns before the unique constraint at the end of
            ' InitClass is added, because Constraints.Add rejects a constraint over a column that
            ' belongs to no table.
            MyBase.Columns.Add(Me.dcChiavePadre)
            ' The Decimal columns have no default value, so a new row holds DBNull in each of them
            ' until it is set. Every getter passes that raw value to GetFieldDec together with the
            ' column name.
            Me.dcN1_E_ImpoIni = New System.Data.DataColumn("N1_E_ImpoIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' N1_E_ImpoIni takes ordinal 5, and the N1, N2 and N3 ImpoIni, ImpoFin, Detraz trios
            ' fill 5 to 13. No Decimal column changes AllowDBNull, so all 49 keep it True.
            MyBase.Columns.Add(Me.dcN1_E_ImpoIni)
            Me.dcN1_E_ImpoFin = New System.Data.DataColumn("N1_E_ImpoFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1_E_ImpoFin)
            Me.dcN1_E_Detraz = New System.Data.DataColumn("N1_E_Detraz", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1_E_Detraz)
            Me.dcN2_E_ImpoIni = New System.Data.DataColumn("N2_E_ImpoIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_E_ImpoIni)
            Me.dcN2_E_ImpoFin = New System.Data.DataColumn("N2_E_ImpoFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_E_ImpoFin)
            Me.dcN2_E_Detraz = New System.Data.DataColumn("N2_E_Detraz", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_E_Detraz)
            Me.dcN3_E_ImpoIni = New System.Data.DataColumn("N3_E_ImpoIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_E_ImpoIni)
            Me.dcN3_E_ImpoFin = New System.Data.DataColumn("N3_E_ImpoFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_E_ImpoFin)
            Me.dcN3_E_Detraz = New System.Data.DataColumn("N3_E_Detraz", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_E_Detraz)
            Me.dcN1_E_DetraLim = New System.Data.DataColumn("N1_E_DetraLim", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Ordinal 14. This N1 column sits between the N3 trio and the fillers, not next to the
            ' other N1 columns.
            MyBase.Columns.Add(Me.dcN1_E_DetraLim)
            Me.dcFiller01 = New System.Data.DataColumn("Filler01", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Filler01 is ordinal 15, and the ten fillers run to Filler10 at 24.
            MyBase.Columns.Add(Me.dcFiller01)
            Me.dcFiller02 = New System.Data.DataColumn("Filler02", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFiller02)
            Me.dcFiller03 = New System.Data.DataColumn("Filler03", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFiller03)
            Me.dcFiller04 = New System.Data.DataColumn("Filler04", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFiller04)
            Me.dcFiller05 = New System.Data.DataColumn("Filler05", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFiller05)
            Me.dcFiller06 = New System.Data.DataColumn("Filler06", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFiller06)
            Me.dcFiller07 = New System.Data.DataColumn("Filler07", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFiller07)
            Me.dcFiller08 = New System.Data.DataColumn("Filler08", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFiller08)
            Me.dcFiller09 = New System.Data.DataColumn("Filler09", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFiller09)
            Me.dcFiller10 = New System.Data.DataColumn("Filler10", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFiller10)
            Me.dcN1_E_UltPenSupIni = New System.Data.DataColumn("N1_E_UltPenSupIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Ordinal 25. The UltPenSup Ini, Fin and total columns for N1, N2 and N3 fill 25 to
            ' 33.
            MyBase.Columns.Add(Me.dcN1_E_UltPenSupIni)
            Me.dcN1_E_UltPenSupFin = New System.Data.DataColumn("N1_E_UltPenSupFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1_E_UltPenSupFin)
            Me.dcN1_E_UltPenSup = New System.Data.DataColumn("N1_E_UltPenSup", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1_E_UltPenSup)
            Me.dcN2_E_UltPenSupIni = New System.Data.DataColumn("N2_E_UltPenSupIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_E_UltPenSupIni)
            Me.dcN2_E_UltPenSupFin = New System.Data.DataColumn("N2_E_UltPenSupFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_E_UltPenSupFin)
            Me.dcN2_E_UltPenSup = New System.Data.DataColumn("N2_E_UltPenSup", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_E_UltPenSup)
            Me.dcN3_E_UltPenSupIni = New System.Data.DataColumn("N3_E_UltPenSupIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_E_UltPenSupIni)
            Me.dcN3_E_UltPenSupFin = New System.Data.DataColumn("N3_E_UltPenSupFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_E_UltPenSupFin)
            Me.dcN3_E_UltPenSup = New System.Data.DataColumn("N3_E_UltPenSup", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_E_UltPenSup)
            Me.dcN1_E_UltPenSupLim = New System.Data.DataColumn("N1_E_UltPenSupLim", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Ordinal 34, which closes the UltPenSup block.
            MyBase.Columns.Add(Me.dcN1_E_UltPenSupLim)
            Me.dcN1_E_DetAltRedIni = New System.Data.DataColumn("N1_E_DetAltRedIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Ordinal 35. The N1 and N2 DetAltRed groups take 35 to 40.
            MyBase.Columns.Add(Me.dcN1_E_DetAltRedIni)
            Me.dcN1_E_DedAltRedFin = New System.Data.DataColumn("N1_E_DedAltRedFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1_E_DedAltRedFin)
            Me.dcN1_E_DedAltRed = New System.Data.DataColumn("N1_E_DedAltRed", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1_E_DedAltRed)
            Me.dcN2_E_DetAltRedIni = New System.Data.DataColumn("N2_E_DetAltRedIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_E_DetAltRedIni)
            Me.dcN2_E_DedAltRedFin = New System.Data.DataColumn("N2_E_DedAltRedFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_E_DedAltRedFin)
            Me.dcN2_E_DedAltRed = New System.Data.DataColumn("N2_E_DedAltRed", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_E_DedAltRed)
            Me.dcN1_E_AssePerioIni = New System.Data.DataColumn("N1_E_AssePerioIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Ordinal 41. The AssePerio block fills 41 to 49, three columns per prefix.
            MyBase.Columns.Add(Me.dcN1_E_AssePerioIni)
            Me.dcN1_E_AssePerioFin = New System.Data.DataColumn("N1_E_AssePerioFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1_E_AssePerioFin)
            Me.dcN1_E_AssePerio = New System.Data.DataColumn("N1_E_AssePerio", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1_E_AssePerio)
            Me.dcN2_E_AssePerioIni = New System.Data.DataColumn("N2_E_AssePerioIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_E_AssePerioIni)
            Me.dcN2_E_AssePerioFin = New System.Data.DataColumn("N2_E_AssePerioFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_E_AssePerioFin)
            Me.dcN2_E_AssePerio = New System.Data.DataColumn("N2_E_AssePerio", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN2_E_AssePerio)
            Me.dcN3_E_AssePerioIni = New System.Data.DataColumn("N3_E_AssePerioIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_E_AssePerioIni)
            Me.dcN3_E_AssePerioFin = New System.Data.DataColumn("N3_E_AssePerioFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_E_AssePerioFin)
            Me.dcN3_E_AssePerio = New System.Data.DataColumn("N3_E_AssePerio", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_E_AssePerio)
            ' Ordinal positions follow the order of Columns.Add here, so N1_E_DetraMinTD and the
            ' N3 DetAltRed group sit after the AssePerio columns and not beside their N1 and N2
            ' counterparts. Any code reading by ordinal depends on this order.
            Me.dcN1_E_DetraMinTD = New System.Data.DataColumn("N1_E_DetraMinTD", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN1_E_DetraMinTD)
            Me.dcN3_E_DetAltRedIni = New System.Data.DataColumn("N3_E_DetAltRedIni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' N1_E_DetraMinTD took ordinal 50, and the N3 DetAltRed group takes 51, 52 and 53, far
            ' from the N1 and N2 groups at 35 to 40.
            MyBase.Columns.Add(Me.dcN3_E_DetAltRedIni)
            Me.dcN3_E_DedAltRedFin = New System.Data.DataColumn("N3_E_DedAltRedFin", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_E_DedAltRedFin)
            Me.dcN3_E_DedAltRed = New System.Data.DataColumn("N3_E_DedAltRed", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcN3_E_DedAltRed)
            ' Each new row gets a value from a counter kept by the table. The first gets 1, the
            ' next 2, and so on by step 1. AllowDBNull False means a row must always hold a value
            ' here, and the auto-increment supplies one.
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            ' Sys_Identity is ordinal 54, the last of the 55 columns.
            MyBase.Columns.Add(Me.dcSys_Identity)
            ' The last argument True makes this the table's primary key. That makes ChiavePadre
            ' non-nullable, lets Rows.Find in FindByKey work, and with EnforceConstraints on
            ' rejects a second row with the same key with a ConstraintException. Key comparison
            ' follows the table's CaseSensitive setting, which is False unless changed, so "ab"
            ' and "AB" count as the same key.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_219", New System.Data.DataColumn() {Me.dcChiavePadre}, true))
        End Sub
        
        ''' <summary>
        ''' Each Column property returns the cached field and does no lookup, so it is Nothing until
        ''' InitClass or InitVars has bound it. The row class goes through these properties on every
        ''' read and write.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
        
        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        
        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        
        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        
        ''' <summary>
        ''' On the InitClass path, this is the same column object the unique constraint was built
        ''' over. Use this reference for sorts, views or other code that has to work on the key.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property
        
        Public ReadOnly Property N1_E_ImpoIniColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_E_ImpoIni
            End Get
        End Property
        
        Public ReadOnly Property N1_E_ImpoFinColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_E_ImpoFin
            End Get
        End Property
        
        Public ReadOnly Property N1_E_DetrazColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_E_Detraz
            End Get
        End Property
        
        Public ReadOnly Property N2_E_ImpoIniColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_E_ImpoIni
            End Get
        End Property
        
        Public ReadOnly Property N2_E_ImpoFinColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_E_ImpoFin
            End Get
        End Property
        
        Public ReadOnly Property N2_E_DetrazColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_E_Detraz
            End Get
        End Property
        
        Public ReadOnly Property N3_E_ImpoIniColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_E_ImpoIni
            End Get
        End Property
        
        Public ReadOnly Property N3_E_ImpoFinColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_E_ImpoFin
            End Get
        End Property
        
        Public ReadOnly Property N3_E_DetrazColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_E_Detraz
            End Get
        End Property
        
        Public ReadOnly Property N1_E_DetraLimColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_E_DetraLim
            End Get
        End Property
        
        Public ReadOnly Property Filler01Column() As System.Data.DataColumn
            Get
                Return Me.dcFiller01
            End Get
        End Property
        
        Public ReadOnly Property Filler02Column() As System.Data.DataColumn
            Get
                Return Me.dcFiller02
            End Get
        End Property
        
        Public ReadOnly Property Filler03Column() As System.Data.DataColumn
            Get
                Return Me.dcFiller03
            End Get
        End Property
        
        Public ReadOnly Property Filler04Column() As System.Data.DataColumn
            Get
                Return Me.dcFiller04
            End Get
        End Property
        
        Public ReadOnly Property Filler05Column() As System.Data.DataColumn
            Get
                Return Me.dcFiller05
            End Get
        End Property
        
        Public ReadOnly Property Filler06Column() As System.Data.DataColumn
            Get
                Return Me.dcFiller06
            End Get
        End Property
        
        Public ReadOnly Property Filler07Column() As System.Data.DataColumn
            Get
                Return Me.dcFiller07
            End Get
        End Property
        
        Public ReadOnly Property Filler08Column() As System.Data.DataColumn
            Get
                Return Me.dcFiller08
            End Get
        End Property
        
        Public ReadOnly Property Filler09Column() As System.Data.DataColumn
            Get
                Return Me.dcFiller09
            End Get
        End Property
        
        Public ReadOnly Property Filler10Column() As System.Data.DataColumn
            Get
                Return Me.dcFiller10
            End Get
        End Property
        
        Public ReadOnly Property N1_E_UltPenSupIniColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_E_UltPenSupIni
            End Get
        End Property
        
        Public ReadOnly Property N1_E_UltPenSupFinColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_E_UltPenSupFin
            End Get
        End Property
        
        Public ReadOnly Property N1_E_UltPenSupColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_E_UltPenSup
            End Get
        End Property
        
        Public ReadOnly Property N2_E_UltPenSupIniColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_E_UltPenSupIni
            End Get
        End Property
        
        Public ReadOnly Property N2_E_UltPenSupFinColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_E_UltPenSupFin
            End Get
        End Property
        
        Public ReadOnly Property N2_E_UltPenSupColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_E_UltPenSup
            End Get
        End Property
        
        Public ReadOnly Property N3_E_UltPenSupIniColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_E_UltPenSupIni
            End Get
        End Property
        
        Public ReadOnly Property N3_E_UltPenSupFinColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_E_UltPenSupFin
            End Get
        End Property
        
        Public ReadOnly Property N3_E_UltPenSupColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_E_UltPenSup
            End Get
        End Property
        
        Public ReadOnly Property N1_E_UltPenSupLimColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_E_UltPenSupLim
            End Get
        End Property
        
        Public ReadOnly Property N1_E_DetAltRedIniColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_E_DetAltRedIni
            End Get
        End Property
        
        Public ReadOnly Property N1_E_DedAltRedFinColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_E_DedAltRedFin
            End Get
        End Property
        
        Public ReadOnly Property N1_E_DedAltRedColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_E_DedAltRed
            End Get
        End Property
        
        Public ReadOnly Property N2_E_DetAltRedIniColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_E_DetAltRedIni
            End Get
        End Property
        
        Public ReadOnly Property N2_E_DedAltRedFinColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_E_DedAltRedFin
            End Get
        End Property
        
        Public ReadOnly Property N2_E_DedAltRedColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_E_DedAltRed
            End Get
        End Property
        
        Public ReadOnly Property N1_E_AssePerioIniColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_E_AssePerioIni
            End Get
        End Property
        
        Public ReadOnly Property N1_E_AssePerioFinColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_E_AssePerioFin
            End Get
        End Property
        
        Public ReadOnly Property N1_E_AssePerioColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_E_AssePerio
            End Get
        End Property
        
        Public ReadOnly Property N2_E_AssePerioIniColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_E_AssePerioIni
            End Get
        End Property
        
        Public ReadOnly Property N2_E_AssePerioFinColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_E_AssePerioFin
            End Get
        End Property
        
        Public ReadOnly Property N2_E_AssePerioColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_E_AssePerio
            End Get
        End Property
        
        Public ReadOnly Property N3_E_AssePerioIniColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_E_AssePerioIni
            End Get
        End Property
        
        Public ReadOnly Property N3_E_AssePerioFinColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_E_AssePerioFin
            End Get
        End Property
        
        Public ReadOnly Property N3_E_AssePerioColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_E_AssePerio
            End Get
        End Property
        
        Public ReadOnly Property N1_E_DetraMinTDColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_E_DetraMinTD
            End Get
        End Property
        
        Public ReadOnly Property N3_E_DetAltRedIniColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_E_DetAltRedIni
            End Get
        End Property
        
        Public ReadOnly Property N3_E_DedAltRedFinColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_E_DedAltRedFin
            End Get
        End Property
        
        Public ReadOnly Property N3_E_DedAltRedColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_E_DedAltRed
            End Get
        End Property
        
        ''' <summary>
        ''' Gives callers access to the column's AutoIncrementSeed and AutoIncrementStep. A change
        ''' to either affects rows created afterwards, not values rows already hold.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row held in Rows, including rows whose RowState is Deleted until their
        ''' changes are accepted. Detached rows made by New_740_219Row are not counted until they
        ''' are added.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                ' Example: after Delete on one of three unchanged rows, this still returns 3. Once
                ' AcceptChanges removes the deleted row, it returns 2.
                Return MyBase.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Index is a position in Rows, in insertion order and not in key order. An index outside 0
        ''' to Count minus 1 throws IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_219Row
            Get
                ' Item(0) is the first row added. After Remove_740_219Row on it, the former
                ' Item(1) moves to index 0, because Rows leaves no gaps.
                Return CType(MyBase.Rows(index),_740_219Row)
            End Get
        End Property
        
        ''' <summary>
        ''' As with the data set, the base Clone copies columns and no rows. The typed column fields
        ''' are not carried over, so InitVars re-resolves them by name on the copy. Without it the
        ''' accessors would use fields that do not belong to the clone's columns.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            ' Typed as the table class so that the Friend InitVars can be called on the copy.
            Dim cln As _740_219DataTable
            cln = CType(MyBase.Clone,_740_219DataTable)
            ' After this call, the Column properties of the copy return the copy's own columns, so
            ' a row of the copy never reads through a column of the source table.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The new row is detached, and it is not counted, enumerated or key-checked until
        ''' Add_740_219Row is called. Its Sys_Identity value is taken from the auto-increment
        ''' counter already at this point, so a row made and never added still consumes a number.
        ''' </summary>
        Public Function New_740_219Row() As _740_219Row
            ' NewRow creates the row through NewRowFromBuilder, which is why the CType to
            ' _740_219Row holds. Each String and Decimal field of the new row starts as DBNull.
            Return CType(MyBase.NewRow,_740_219Row)
        End Function
        
        ''' <summary>
        ''' Takes the row out of the table at once and keeps no Deleted row for change tracking.
        ''' Code that must see the deletion later should call the row's Delete instead.
        ''' </summary>
        Public Sub Remove_740_219Row(ByVal row As _740_219Row)
            ' Removal takes effect at once and releases the row's key. A new row with the same
            ' ChiavePadre can be added right after, and the removed row itself is detached and can
            ' be added again.
            MyBase.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Adding a row whose ChiavePadre is Nothing throws NoNullAllowedException, because the key
        ''' column is a primary key. Adding one that repeats an existing key throws
        ''' ConstraintException. A row that already belongs to a table cannot be added again.
        ''' </summary>
        Public Sub Add_740_219Row(ByVal row As _740_219Row)
            ' The row becomes Added. A Delete before AcceptChanges removes it from Rows at once;
            ' only after AcceptChanges has made it Unchanged does Delete leave it in Rows as
            ' Deleted.
            MyBase.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Yields the rows of Rows in insertion order, Deleted rows included. Reading a field of a
        ''' Deleted row through the typed properties throws, because the current version of that row
        ''' no longer exists.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Elements come back typed as Object. A For Each whose loop variable is _740_219Row
            ' depends on a cast, which holds because NewRowFromBuilder makes every row of this
            ' class.
            Return MyBase.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Called by the base class whenever a row is created, so NewRow and row loading yield
        ''' _740_219Row instances. The CType calls in Item and New_740_219Row rely on this.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' Rows loaded by Merge or GetSerializationData are also created here, so the row
            ' constructor's cast of Me.Table runs for each of them as well.
            Return New _740_219Row(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base DataTable, which uses it when it builds arrays
        ''' of rows, for example the results of Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_219Row)
        End Function
        
        ''' <summary>
        ''' Looks the row up by the primary key set in InitClass and returns Nothing when no row has
        ''' that key. Because comparison is case-insensitive by default, a lookup for "ab" also
        ''' finds a row keyed "AB".
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String) As _740_219Row
            ' Rows.Find needs a primary key on the table. On a table built from a received schema
            ' that carries no key, it throws MissingPrimaryKeyException and does not return
            ' Nothing. The key value goes in as the only element of an Object array, matching the
            ' one-column key.
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadre}),_740_219Row)
        End Function
    End Class
    
    ''' <summary>
    ''' Typed row. Each property maps one column to a typed read and write through the base class's
    ''' GetField and SetField helpers, using the columns the table has cached. Apart from the table
    ''' reference, the row class keeps no state of its own.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_219Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Assigned once in the constructor and never reassigned, so the row keeps this typed table
        ''' reference even after it is removed from the table.
        ''' </summary>
        Private dt740_219 As _740_219DataTable
        
        ''' <summary>
        ''' Rows come only from NewRowFromBuilder of the typed table, so Me.Table is always a
        ''' _740_219DataTable here. The cached reference saves a cast on every property access.
        ''' </summary>
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            ' Friend scope limits direct construction to this assembly. Rows are meant to come
            ' through the table's NewRowFromBuilder.
            MyBase.New(rb)
            ' The DataRowBuilder has already set Me.Table, so this cast works during construction,
            ' before the row is in any Rows collection.
            Me.dt740_219 = CType(Me.Table,_740_219DataTable)
        End Sub
        
        ''' <summary>
        ''' String getters pass the raw field value and the column name to GetFieldString. Setters
        ''' are checked against the column's MaxLength when stored.
        ''' </summary>
        Public Property FLAG() As String
            Get
                ' The column object, not its name, selects the value, so the getter still works
                ' after a rename as long as InitVars has rebound the field. The name is passed as
                ' a separate argument.
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_219.FLAGColumn), Me.dt740_219.FLAGColumn.ColumnName)
            End Get
            Set
                ' The first argument is the value read through MyBase.Item, and that read happens
                ' before SetField is entered. Anything that makes the read fail, such as a Deleted
                ' row, stops the write as well.
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_219.FLAGColumn), value, Me.dt740_219.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_219.DatVarColumn), Me.dt740_219.DatVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_219.DatVarColumn), value, Me.dt740_219.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_219.OraVarColumn), Me.dt740_219.OraVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_219.OraVarColumn), value, Me.dt740_219.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_219.FlagEditColumn), Me.dt740_219.FlagEditColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_219.FlagEditColumn), value, Me.dt740_219.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The row's primary key. Changing it on an attached row to a value another row already
        ''' holds throws ConstraintException at once, and more than 3 characters throws
        ''' ArgumentException.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                ' For a detached row whose key was never set, GetFieldString receives DBNull,
                ' because the key column has no default value.
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_219.ChiavePadreColumn), Me.dt740_219.ChiavePadreColumn.ColumnName)
            End Get
            Set
                ' With constraints enforced, each key change is checked at once. Swapping the keys
                ' of two rows therefore needs a temporary third value: "A" and "B" become "A" and
                ' "X", then "B" and "X", then "B" and "A".
                MyBase.SetField(Of String)(MyBase.Item(Me.dt740_219.ChiavePadreColumn), value, Me.dt740_219.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The parameterless getter is the same read as the overload below with bolNegative False.
        ''' The setter stores the value through SetField with the column name, so the base class
        ''' gets the name for every write.
        ''' </summary>
        Public Property N1_E_ImpoIni() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N1_E_ImpoIniColumn), Me.dt740_219.N1_E_ImpoIniColumn.ColumnName, false)
            End Get
            Set
                ' An Integer assigned to this property reaches the setter already widened to
                ' Decimal, so 5 arrives as 5D. SetField(Of Decimal) then receives that Decimal
                ' together with the column name.
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.N1_E_ImpoIniColumn), value, Me.dt740_219.N1_E_ImpoIniColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only overload that lets the caller choose the bolNegative flag passed to
        ''' GetFieldDec. Every Decimal column has the same pair, and the parameterless property
        ''' stays the only writable one.
        ''' </summary>
        Public ReadOnly Property N1_E_ImpoIni(ByVal bolNegative As Boolean) As Decimal
            Get
                ' VB chooses between the two N1_E_ImpoIni members by argument count.
                ' row.N1_E_ImpoIni reads with False, and row.N1_E_ImpoIni(True) reads with True.
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N1_E_ImpoIniColumn), Me.dt740_219.N1_E_ImpoIniColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1_E_ImpoFin() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N1_E_ImpoFinColumn), Me.dt740_219.N1_E_ImpoFinColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.N1_E_ImpoFinColumn), value, Me.dt740_219.N1_E_ImpoFinColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_E_ImpoFin(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N1_E_ImpoFinColumn), Me.dt740_219.N1_E_ImpoFinColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1_E_Detraz() As Decimal
            Get
                ' The arguments are evaluated left to right: the raw value through MyBase.Item,
                ' then the name, then the flag. N1_E_DetrazColumn is therefore read twice on every
                ' call.
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N1_E_DetrazColumn), Me.dt740_219.N1_E_DetrazColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.N1_E_DetrazColumn), value, Me.dt740_219.N1_E_DetrazColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_E_Detraz(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N1_E_DetrazColumn), Me.dt740_219.N1_E_DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The N2 trio repeats the N1 pattern on its own columns. No getter here reads a second
        ''' column, so nothing in this class ties an N2 value to an N1 value.
        ''' </summary>
        Public Property N2_E_ImpoIni() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N2_E_ImpoIniColumn), Me.dt740_219.N2_E_ImpoIniColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.N2_E_ImpoIniColumn), value, Me.dt740_219.N2_E_ImpoIniColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N2_E_ImpoIni(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N2_E_ImpoIniColumn), Me.dt740_219.N2_E_ImpoIniColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N2_E_ImpoFin() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N2_E_ImpoFinColumn), Me.dt740_219.N2_E_ImpoFinColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.N2_E_ImpoFinColumn), value, Me.dt740_219.N2_E_ImpoFinColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N2_E_ImpoFin(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N2_E_ImpoFinColumn), Me.dt740_219.N2_E_ImpoFinColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N2_E_Detraz() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N2_E_DetrazColumn), Me.dt740_219.N2_E_DetrazColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.N2_E_DetrazColumn), value, Me.dt740_219.N2_E_DetrazColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N2_E_Detraz(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N2_E_DetrazColumn), Me.dt740_219.N2_E_DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N3_E_ImpoIni() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N3_E_ImpoIniColumn), Me.dt740_219.N3_E_ImpoIniColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.N3_E_ImpoIniColumn), value, Me.dt740_219.N3_E_ImpoIniColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N3_E_ImpoIni(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N3_E_ImpoIniColumn), Me.dt740_219.N3_E_ImpoIniColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N3_E_ImpoFin() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N3_E_ImpoFinColumn), Me.dt740_219.N3_E_ImpoFinColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.N3_E_ImpoFinColumn), value, Me.dt740_219.N3_E_ImpoFinColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N3_E_ImpoFin(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N3_E_ImpoFinColumn), Me.dt740_219.N3_E_ImpoFinColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N3_E_Detraz() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N3_E_DetrazColumn), Me.dt740_219.N3_E_DetrazColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.N3_E_DetrazColumn), value, Me.dt740_219.N3_E_DetrazColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N3_E_Detraz(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N3_E_DetrazColumn), Me.dt740_219.N3_E_DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same shape as the trio properties, reading ordinal 14 on the InitClass path.
        ''' </summary>
        Public Property N1_E_DetraLim() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N1_E_DetraLimColumn), Me.dt740_219.N1_E_DetraLimColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.N1_E_DetraLimColumn), value, Me.dt740_219.N1_E_DetraLimColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_E_DetraLim(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N1_E_DetraLimColumn), Me.dt740_219.N1_E_DetraLimColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The ten filler properties follow the same getter, overload and setter pattern as every
        ''' other Decimal column. On the InitClass path they read ordinals 15 to 24.
        ''' </summary>
        Public Property Filler01() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.Filler01Column), Me.dt740_219.Filler01Column.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.Filler01Column), value, Me.dt740_219.Filler01Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler01(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.Filler01Column), Me.dt740_219.Filler01Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Filler02() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.Filler02Column), Me.dt740_219.Filler02Column.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.Filler02Column), value, Me.dt740_219.Filler02Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler02(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.Filler02Column), Me.dt740_219.Filler02Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Filler03() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.Filler03Column), Me.dt740_219.Filler03Column.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.Filler03Column), value, Me.dt740_219.Filler03Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler03(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.Filler03Column), Me.dt740_219.Filler03Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Filler04() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.Filler04Column), Me.dt740_219.Filler04Column.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.Filler04Column), value, Me.dt740_219.Filler04Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler04(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.Filler04Column), Me.dt740_219.Filler04Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Filler05() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.Filler05Column), Me.dt740_219.Filler05Column.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.Filler05Column), value, Me.dt740_219.Filler05Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler05(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.Filler05Column), Me.dt740_219.Filler05Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Filler06() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.Filler06Column), Me.dt740_219.Filler06Column.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.Filler06Column), value, Me.dt740_219.Filler06Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler06(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.Filler06Column), Me.dt740_219.Filler06Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Filler07() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.Filler07Column), Me.dt740_219.Filler07Column.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.Filler07Column), value, Me.dt740_219.Filler07Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler07(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.Filler07Column), Me.dt740_219.Filler07Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Filler08() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.Filler08Column), Me.dt740_219.Filler08Column.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.Filler08Column), value, Me.dt740_219.Filler08Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler08(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.Filler08Column), Me.dt740_219.Filler08Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Filler09() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.Filler09Column), Me.dt740_219.Filler09Column.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.Filler09Column), value, Me.dt740_219.Filler09Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler09(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.Filler09Column), Me.dt740_219.Filler09Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Filler10() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.Filler10Column), Me.dt740_219.Filler10Column.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.Filler10Column), value, Me.dt740_219.Filler10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler10(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.Filler10Column), Me.dt740_219.Filler10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The UltPenSup properties are declared in the same order as their columns were added,
        ''' ordinals 25 to 34 on the InitClass path.
        ''' </summary>
        Public Property N1_E_UltPenSupIni() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N1_E_UltPenSupIniColumn), Me.dt740_219.N1_E_UltPenSupIniColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.N1_E_UltPenSupIniColumn), value, Me.dt740_219.N1_E_UltPenSupIniColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_E_UltPenSupIni(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N1_E_UltPenSupIniColumn), Me.dt740_219.N1_E_UltPenSupIniColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1_E_UltPenSupFin() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N1_E_UltPenSupFinColumn), Me.dt740_219.N1_E_UltPenSupFinColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.N1_E_UltPenSupFinColumn), value, Me.dt740_219.N1_E_UltPenSupFinColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_E_UltPenSupFin(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N1_E_UltPenSupFinColumn), Me.dt740_219.N1_E_UltPenSupFinColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1_E_UltPenSup() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N1_E_UltPenSupColumn), Me.dt740_219.N1_E_UltPenSupColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.N1_E_UltPenSupColumn), value, Me.dt740_219.N1_E_UltPenSupColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_E_UltPenSup(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N1_E_UltPenSupColumn), Me.dt740_219.N1_E_UltPenSupColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N2_E_UltPenSupIni() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N2_E_UltPenSupIniColumn), Me.dt740_219.N2_E_UltPenSupIniColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.N2_E_UltPenSupIniColumn), value, Me.dt740_219.N2_E_UltPenSupIniColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N2_E_UltPenSupIni(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N2_E_UltPenSupIniColumn), Me.dt740_219.N2_E_UltPenSupIniColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N2_E_UltPenSupFin() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N2_E_UltPenSupFinColumn), Me.dt740_219.N2_E_UltPenSupFinColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.N2_E_UltPenSupFinColumn), value, Me.dt740_219.N2_E_UltPenSupFinColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N2_E_UltPenSupFin(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N2_E_UltPenSupFinColumn), Me.dt740_219.N2_E_UltPenSupFinColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N2_E_UltPenSup() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N2_E_UltPenSupColumn), Me.dt740_219.N2_E_UltPenSupColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.N2_E_UltPenSupColumn), value, Me.dt740_219.N2_E_UltPenSupColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N2_E_UltPenSup(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N2_E_UltPenSupColumn), Me.dt740_219.N2_E_UltPenSupColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N3_E_UltPenSupIni() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N3_E_UltPenSupIniColumn), Me.dt740_219.N3_E_UltPenSupIniColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.N3_E_UltPenSupIniColumn), value, Me.dt740_219.N3_E_UltPenSupIniColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N3_E_UltPenSupIni(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N3_E_UltPenSupIniColumn), Me.dt740_219.N3_E_UltPenSupIniColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N3_E_UltPenSupFin() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N3_E_UltPenSupFinColumn), Me.dt740_219.N3_E_UltPenSupFinColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.N3_E_UltPenSupFinColumn), value, Me.dt740_219.N3_E_UltPenSupFinColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N3_E_UltPenSupFin(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N3_E_UltPenSupFinColumn), Me.dt740_219.N3_E_UltPenSupFinColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N3_E_UltPenSup() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N3_E_UltPenSupColumn), Me.dt740_219.N3_E_UltPenSupColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.N3_E_UltPenSupColumn), value, Me.dt740_219.N3_E_UltPenSupColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N3_E_UltPenSup(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N3_E_UltPenSupColumn), Me.dt740_219.N3_E_UltPenSupColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1_E_UltPenSupLim() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N1_E_UltPenSupLimColumn), Me.dt740_219.N1_E_UltPenSupLimColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.N1_E_UltPenSupLimColumn), value, Me.dt740_219.N1_E_UltPenSupLimColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_E_UltPenSupLim(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N1_E_UltPenSupLimColumn), Me.dt740_219.N1_E_UltPenSupLimColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The Ini member of this group is spelled DetAltRed while its Fin and total members are
        ''' spelled DedAltRed. The same holds for the N2 and N3 groups. Column name, field, InitVars
        ''' lookup and property must be renamed together, or the lookup leaves the field as Nothing.
        ''' </summary>
        Public Property N1_E_DetAltRedIni() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N1_E_DetAltRedIniColumn), Me.dt740_219.N1_E_DetAltRedIniColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.N1_E_DetAltRedIniColumn), value, Me.dt740_219.N1_E_DetAltRedIniColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_E_DetAltRedIni(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N1_E_DetAltRedIniColumn), Me.dt740_219.N1_E_DetAltRedIniColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1_E_DedAltRedFin() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N1_E_DedAltRedFinColumn), Me.dt740_219.N1_E_DedAltRedFinColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.N1_E_DedAltRedFinColumn), value, Me.dt740_219.N1_E_DedAltRedFinColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_E_DedAltRedFin(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N1_E_DedAltRedFinColumn), Me.dt740_219.N1_E_DedAltRedFinColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1_E_DedAltRed() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N1_E_DedAltRedColumn), Me.dt740_219.N1_E_DedAltRedColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.N1_E_DedAltRedColumn), value, Me.dt740_219.N1_E_DedAltRedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_E_DedAltRed(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N1_E_DedAltRedColumn), Me.dt740_219.N1_E_DedAltRedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N2_E_DetAltRedIni() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N2_E_DetAltRedIniColumn), Me.dt740_219.N2_E_DetAltRedIniColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.N2_E_DetAltRedIniColumn), value, Me.dt740_219.N2_E_DetAltRedIniColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N2_E_DetAltRedIni(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N2_E_DetAltRedIniColumn), Me.dt740_219.N2_E_DetAltRedIniColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N2_E_DedAltRedFin() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N2_E_DedAltRedFinColumn), Me.dt740_219.N2_E_DedAltRedFinColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.N2_E_DedAltRedFinColumn), value, Me.dt740_219.N2_E_DedAltRedFinColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N2_E_DedAltRedFin(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N2_E_DedAltRedFinColumn), Me.dt740_219.N2_E_DedAltRedFinColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N2_E_DedAltRed() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N2_E_DedAltRedColumn), Me.dt740_219.N2_E_DedAltRedColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.N2_E_DedAltRedColumn), value, Me.dt740_219.N2_E_DedAltRedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N2_E_DedAltRed(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N2_E_DedAltRedColumn), Me.dt740_219.N2_E_DedAltRedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' AssePerio properties, ordinals 41 to 49 on the InitClass path. Each goes through its own
        ''' Column property, so a different column order in a received schema does not affect them.
        ''' </summary>
        Public Property N1_E_AssePerioIni() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N1_E_AssePerioIniColumn), Me.dt740_219.N1_E_AssePerioIniColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.N1_E_AssePerioIniColumn), value, Me.dt740_219.N1_E_AssePerioIniColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_E_AssePerioIni(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N1_E_AssePerioIniColumn), Me.dt740_219.N1_E_AssePerioIniColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1_E_AssePerioFin() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N1_E_AssePerioFinColumn), Me.dt740_219.N1_E_AssePerioFinColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.N1_E_AssePerioFinColumn), value, Me.dt740_219.N1_E_AssePerioFinColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_E_AssePerioFin(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N1_E_AssePerioFinColumn), Me.dt740_219.N1_E_AssePerioFinColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1_E_AssePerio() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N1_E_AssePerioColumn), Me.dt740_219.N1_E_AssePerioColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.N1_E_AssePerioColumn), value, Me.dt740_219.N1_E_AssePerioColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_E_AssePerio(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N1_E_AssePerioColumn), Me.dt740_219.N1_E_AssePerioColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N2_E_AssePerioIni() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N2_E_AssePerioIniColumn), Me.dt740_219.N2_E_AssePerioIniColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.N2_E_AssePerioIniColumn), value, Me.dt740_219.N2_E_AssePerioIniColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N2_E_AssePerioIni(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N2_E_AssePerioIniColumn), Me.dt740_219.N2_E_AssePerioIniColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N2_E_AssePerioFin() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N2_E_AssePerioFinColumn), Me.dt740_219.N2_E_AssePerioFinColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.N2_E_AssePerioFinColumn), value, Me.dt740_219.N2_E_AssePerioFinColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N2_E_AssePerioFin(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N2_E_AssePerioFinColumn), Me.dt740_219.N2_E_AssePerioFinColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N2_E_AssePerio() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N2_E_AssePerioColumn), Me.dt740_219.N2_E_AssePerioColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.N2_E_AssePerioColumn), value, Me.dt740_219.N2_E_AssePerioColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N2_E_AssePerio(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N2_E_AssePerioColumn), Me.dt740_219.N2_E_AssePerioColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N3_E_AssePerioIni() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N3_E_AssePerioIniColumn), Me.dt740_219.N3_E_AssePerioIniColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.N3_E_AssePerioIniColumn), value, Me.dt740_219.N3_E_AssePerioIniColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N3_E_AssePerioIni(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N3_E_AssePerioIniColumn), Me.dt740_219.N3_E_AssePerioIniColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N3_E_AssePerioFin() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N3_E_AssePerioFinColumn), Me.dt740_219.N3_E_AssePerioFinColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.N3_E_AssePerioFinColumn), value, Me.dt740_219.N3_E_AssePerioFinColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N3_E_AssePerioFin(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N3_E_AssePerioFinColumn), Me.dt740_219.N3_E_AssePerioFinColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N3_E_AssePerio() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N3_E_AssePerioColumn), Me.dt740_219.N3_E_AssePerioColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.N3_E_AssePerioColumn), value, Me.dt740_219.N3_E_AssePerioColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N3_E_AssePerio(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N3_E_AssePerioColumn), Me.dt740_219.N3_E_AssePerioColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Ordinal 50 on the InitClass path, the only N1 column added after the N3 AssePerio group.
        ''' </summary>
        Public Property N1_E_DetraMinTD() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N1_E_DetraMinTDColumn), Me.dt740_219.N1_E_DetraMinTDColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.N1_E_DetraMinTDColumn), value, Me.dt740_219.N1_E_DetraMinTDColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_E_DetraMinTD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N1_E_DetraMinTDColumn), Me.dt740_219.N1_E_DetraMinTDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Declared after N1_E_DetraMinTD, which matches this group's late position in both the
        ''' field list and InitClass, unlike the N1 and N2 DetAltRed groups.
        ''' </summary>
        Public Property N3_E_DetAltRedIni() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N3_E_DetAltRedIniColumn), Me.dt740_219.N3_E_DetAltRedIniColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.N3_E_DetAltRedIniColumn), value, Me.dt740_219.N3_E_DetAltRedIniColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N3_E_DetAltRedIni(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N3_E_DetAltRedIniColumn), Me.dt740_219.N3_E_DetAltRedIniColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N3_E_DedAltRedFin() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N3_E_DedAltRedFinColumn), Me.dt740_219.N3_E_DedAltRedFinColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.N3_E_DedAltRedFinColumn), value, Me.dt740_219.N3_E_DedAltRedFinColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N3_E_DedAltRedFin(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N3_E_DedAltRedFinColumn), Me.dt740_219.N3_E_DedAltRedFinColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N3_E_DedAltRed() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N3_E_DedAltRedColumn), Me.dt740_219.N3_E_DedAltRedColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(Of Decimal)(MyBase.Item(Me.dt740_219.N3_E_DedAltRedColumn), value, Me.dt740_219.N3_E_DedAltRedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N3_E_DedAltRed(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_219.N3_E_DedAltRedColumn), Me.dt740_219.N3_E_DedAltRedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Writing this overrides the value from the auto-increment counter. No unique constraint
        ''' covers this column, so two rows can end up with the same value.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                ' The only getter that uses GetFieldInt. It takes no bolNegative flag, and this
                ' column has no parameterized overload.
                Return MyBase.GetFieldInt(MyBase.Item(Me.dt740_219.Sys_IdentityColumn), Me.dt740_219.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                ' The type argument Integer matches the column's Int32 type. On the InitClass path
                ' nulls are rejected in this column, so an added row must end up holding an
                ' Integer here.
                MyBase.SetField(Of Integer)(MyBase.Item(Me.dt740_219.Sys_IdentityColumn), value, Me.dt740_219.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
