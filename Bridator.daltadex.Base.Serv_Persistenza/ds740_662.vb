' Defines a typed DataSet holding one table named "740_662" with 92 columns, plus the typed table
' and typed row classes nested inside it. The dataset builds its schema either from code
' (InitClass) or from an XSD string carried in serialization data, and in both cases caches a
' typed reference to the table. The table defines the columns, a three-column primary key and
' typed lookups, and its NewRowFromBuilder override makes every row it creates a _740_662Row. Each
' row property reads and writes its cell through helper methods inherited from DataRowBase.
' Whenever the schema comes from outside InitClass (deserialization, Clone), InitVars must run
' afterwards so that the cached table and column references point at the live objects.
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Collections
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase


''' <summary>
''' Serializable pairs with the protected SerializationInfo constructor below, which formatters call
''' to rebuild an instance. DebuggerStepThrough makes the debugger step over this class's code
''' instead of into it.
''' </summary>
<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_662
    Inherits DataSetBase
    
    ''' <summary>
    ''' Cached typed reference to the single table. InitClass sets it when the schema is built in
    ''' code, and InitVars sets it when the table came from deserialization or Clone. It is Nothing
    ''' only when no table named 740_662 exists at the time InitVars runs.
    ''' </summary>
    Private dt740_662 As _740_662DataTable
    
    ''' <summary>
    ''' Builds the schema from code. The base constructor runs first and InitClass then adds the
    ''' table, so a new instance always starts with one empty 740_662 table and dt740_662 already
    ''' set.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.InitClass()
        
    End Sub
    
    
    ''' <summary>
    ''' Deserialization path. The schema travels as an XSD string under the key XmlSchema, and the
    ''' row data is read only at the end by GetSerializationData, so the full column structure must
    ''' be in place before that last call.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()
        ' SerializationInfo.GetValue throws SerializationException when the key is absent. A
        ' stored null entry yields Nothing and sends control to the Else branch instead.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            ' A throwaway DataSet parses the XSD so that its table, name and constraint setting
            ' can be inspected before anything is added to this instance.
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The lookup is by the exact table name used everywhere in this class. If the schema
            ' has no such table, no typed table is added here and InitVars later leaves dt740_662
            ' as Nothing.
            If (Not (ds.Tables("740_662")) Is Nothing) Then
                ' The wrapping constructor copies only the name, so this typed table starts with
                ' no columns. Adding it before Merge means Merge finds an existing table of that
                ' name and fills its columns, instead of adding a plain DataTable, and rows
                ' created afterwards remain _740_662Row instances.
                Me.Tables.Add(New _740_662DataTable(ds.Tables("740_662")))
            End If
            ' Name and constraint setting come from the incoming schema rather than from the
            ' values InitClass would use, so a restored instance matches the one that was
            ' serialized.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With preserveChanges False and MissingSchemaAction.Add, every column and constraint
            ' in the parsed schema is added to this instance. The parsed DataSet holds no rows, so
            ' only structure moves at this point.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow Merge. Before it the typed table has no columns, so every cached column
            ' field would be set to Nothing.
            Me.InitVars()
            
        Else
            ' No schema string was stored, so the schema is built in code exactly as the public
            ' constructor does it.
            Me.InitClass()
        End If
        ' DataSet.GetSerializationData reads the row data from info into the tables now present.
        ' It runs after both branches, so either schema source is complete before any row is
        ' loaded.
        Me.GetSerializationData(info, context)
        
    End Sub
    
    
    ''' <summary>
    ''' Refreshes the cached table reference after the table set was replaced. CType returns Nothing
    ''' when no table has that name, and the check below then skips column binding. A table with
    ''' that name that is not a _740_662DataTable makes CType throw InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()
        
        Me.dt740_662 = CType(Me.Tables("740_662"), _740_662DataTable)
        If (Not (Me.dt740_662) Is Nothing) Then
            Me.dt740_662.InitVars()
        End If
        
    End Sub
    
    
    'INIZIALIZZAZIONE SCHEMA DATASET
    Private Sub InitClass()
        
        ' Values used only when the schema is built here; the deserialization constructor takes
        ' both from the incoming schema instead.
        Me.DataSetName = "ds740_662"
        ' With constraints enforced, the table's unique key is checked on every row add and key
        ' change, and a violation throws ConstraintException.
        Me.EnforceConstraints = True
        ' The parameterless table constructor runs the table's own InitClass, so columns and key
        ' exist before the table joins the dataset.
        Me.dt740_662 = New _740_662DataTable()
        Me.Tables.Add(Me.dt740_662)
        
    End Sub
    
    
    ''' <summary>
    ''' Returning False stops design-time serializers from writing out the Tables collection, which
    ''' the constructors rebuild anyway.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    
    
    ''' <summary>
    ''' Same for Relations. InitClass defines no relations, so there is nothing to persist.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    
    
    ''' <summary>
    ''' Linear search over Tables that returns the first table whose runtime type is exactly
    ''' objtype, or Nothing. With only this class's schema,
    ''' GetTabellaByType(GetType(_740_662DataTable)) returns the single table.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim cTable As DataTable
        For Each cTable In Me.Tables
            ' Equals with two arguments is the shared Object.Equals, which compares the Type
            ' objects for identity. A base type such as GetType(DataTable) therefore never matches
            ' a derived table, and passing Nothing matches nothing.
            If Equals(cTable.GetType, objtype) Then
                ' If objtype names a table type that does not derive from DataTableBase, and such
                ' a table is present, DirectCast throws InvalidCastException rather than returning
                ' Nothing.
                Return DirectCast(cTable, DataTableBase)
            End If
        Next
        ' Reached when Tables is empty or no table has exactly that type.
        Return Nothing
    End Function
    
    ''' <summary>
    ''' Returns the cached reference as-is, so it reflects whatever the last InitClass or InitVars
    ''' call stored, including Nothing.
    ''' </summary>
    Public ReadOnly Property _740_662() As _740_662DataTable
        Get
            Return Me.dt740_662
        End Get
    End Property
    
    
    ''' <summary>
    ''' Copies structure through the base Clone. The DirectCast assumes the base returns an instance
    ''' of this same class.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_662 = DirectCast(MyBase.Clone, ds740_662)
        ' Rebinds dt740_662, and through it the column fields, to the table found in the clone's
        ' own Tables collection, so typed access on the clone does not go through objects
        ' belonging to the original.
        cln.InitVars()
        Return cln
    End Function
    
    
    ''' <summary>
    ''' Implementing IEnumerable lets callers write For Each directly over the table instead of over
    ''' its Rows collection.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_662DataTable
        Inherits DataTableBase
        Implements IEnumerable
        
        ''' <summary>
        ''' One cached reference per column. InitClass fills them when the schema is built in code,
        ''' and InitVars fills them by name when the columns came from a merged schema. Every
        ''' ...Column property and every row property reads through these fields.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcProvenienza As DataColumn
        Private dcForzaQuadro As DataColumn
        Private dcCalc_M As DataColumn
        Private dcM6c1 As DataColumn
        Private dcM6c2 As DataColumn
        Private dcFiller01 As DataColumn
        Private dcM21c1 As DataColumn
        Private dcM21c2 As DataColumn
        Private dcM21RitPignoramento As DataColumn
        Private dcM21c3 As DataColumn
        Private dcM22c1 As DataColumn
        Private dcM22c2 As DataColumn
        Private dcM31Tot As DataColumn
        Private dcM32Tot As DataColumn
        Private dcM33Tot As DataColumn
        Private dcM34Calc As DataColumn
        Private dcM34c1 As DataColumn
        Private dcM34c2 As DataColumn
        Private dcM34c3 As DataColumn
        Private dcM34c4 As DataColumn
        Private dcM34c5 As DataColumn
        Private dcM35c1 As DataColumn
        Private dcM35Spese As DataColumn
        Private dcM35c3 As DataColumn
        Private dcM36c1 As DataColumn
        Private dcM36c2 As DataColumn
        Private dcM37c1 As DataColumn
        Private dcM37c2 As DataColumn
        Private dcM37c3 As DataColumn
        Private dcM37c4 As DataColumn
        Private dcM37c5 As DataColumn
        Private dcM37c6 As DataColumn
        Private dcM37c7 As DataColumn
        Private dcM37c8 As DataColumn
        Private dcM37c9 As DataColumn
        Private dcM38c1 As DataColumn
        Private dcM38c2 As DataColumn
        Private dcM38c3 As DataColumn
        Private dcM38c4 As DataColumn
        Private dcM39Quota As DataColumn
        Private dcM39Aliq As DataColumn
        Private dcM39Imp As DataColumn
        Private dcM39Magg As DataColumn
        Private dcM39Tot As DataColumn
        Private dcM39c5 As DataColumn
        Private dcM51Opzione As DataColumn
        Private dcM51IEsercizio As DataColumn
        Private dcM51CodCom As DataColumn
        Private dcM51Si As DataColumn
        Private dcM51No As DataColumn
        Private dcM51RevocaOpz As DataColumn
        Private dcM52CodEstc1 As DataColumn
        Private dcM52CodEstc2 As DataColumn
        Private dcM53CodEstc1 As DataColumn
        Private dcM53CodEstc2 As DataColumn
        Private dcM53CodEstc3 As DataColumn
        Private dcM53CodEstc4 As DataColumn
        Private dcM54CodEst As DataColumn
        Private dcM54ReddPensEst As DataColumn
        Private dcM54ReddProdEst As DataColumn
        Private dcM54ImpSost As DataColumn
        Private dcM62c1 As DataColumn
        Private dcM62c2 As DataColumn
        Private dcM62c3 As DataColumn
        Private dcM62c4 As DataColumn
        Private dcM62c5 As DataColumn
        Private dcM62c6 As DataColumn
        Private dcM63NumMod As DataColumn
        Private dcM63Tot As DataColumn
        Private dcM71c1 As DataColumn
        Private dcM71c2 As DataColumn
        Private dcM71c3 As DataColumn
        Private dcRataI_Nov As DataColumn
        Private dcRataII_Nov As DataColumn
        Private dcRataIII_Nov As DataColumn
        Private dcM81AltreRitRX As DataColumn
        Private dcM81TotRitOrd As DataColumn
        Private dcM82TotImpVers As DataColumn
        Private dcM82TotImpCred As DataColumn
        Private dcM91Tot As DataColumn
        Private dcM91TotTfr As DataColumn
        ''' <summary>
        ''' The three Sys_ fields cover one string key column and two Int32 columns, both of which
        ''' InitClass marks as not allowing DBNull.
        ''' </summary>
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
        ''' <summary>
        ''' Declared last, matching their position at the end of InitClass, after the Sys_ columns
        ''' rather than next to M37c9.
        ''' </summary>
        Private dcM37c10 As DataColumn
        Private dcM37c11 As DataColumn
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build the table. The dataset's InitClass uses
        ''' this constructor.
        ''' </summary>
        Friend Sub New()
            ' The name passed here is the key the dataset uses in Tables(...) and that the
            ' deserialization constructor looks up. Changing it in one place only breaks both
            ' lookups.
            MyBase.New("740_662")
            ' Columns and the key constraint are created before the base-class settings below are
            ' assigned.
            Me.InitClass
            
            ' The five base-class settings in this block are assigned identically in both
            ' constructors, so a change to one must be repeated in the other.
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
            
        End Sub
        
        ''' <summary>
        ''' Takes only table.TableName. Columns, constraints and rows of the argument are not copied
        ''' and InitClass is not run, so every column field stays Nothing until InitVars runs after
        ''' a Merge has added the columns. Passing Nothing throws NullReferenceException on the
        ''' TableName read.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            
            ' Same settings as the parameterless constructor; keep the two blocks in step.
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
            
        End Sub
        
        ''' <summary>
        ''' DataColumnCollection's string indexer returns Nothing instead of throwing for an unknown
        ''' name. A schema lacking a column therefore leaves its field Nothing, and the matching row
        ''' property fails only when it is used.
        ''' </summary>
        Friend Sub InitVars()
            
            ' Each name string must equal the one given to the DataColumn in InitClass. A renamed
            ' column in InitClass that is not renamed here would make this field Nothing after
            ' deserialization or Clone.
            Me.dcFLAG = Me.Columns("FLAG")
            Me.dcDatVar = Me.Columns("DatVar")
            Me.dcOraVar = Me.Columns("OraVar")
            Me.dcFlagEdit = Me.Columns("FlagEdit")
            ' The first two fields here and Sys_NumArc further down form the primary key that
            ' FindByKey needs.
            Me.dcChiavePadre = Me.Columns("ChiavePadre")
            Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
            Me.dcProvenienza = Me.Columns("Provenienza")
            Me.dcForzaQuadro = Me.Columns("ForzaQuadro")
            Me.dcCalc_M = Me.Columns("Calc_M")
            Me.dcM6c1 = Me.Columns("M6c1")
            Me.dcM6c2 = Me.Columns("M6c2")
            Me.dcFiller01 = Me.Columns("Filler01")
            Me.dcM21c1 = Me.Columns("M21c1")
            Me.dcM21c2 = Me.Columns("M21c2")
            Me.dcM21RitPignoramento = Me.Columns("M21RitPignoramento")
            Me.dcM21c3 = Me.Columns("M21c3")
            Me.dcM22c1 = Me.Columns("M22c1")
            Me.dcM22c2 = Me.Columns("M22c2")
            Me.dcM31Tot = Me.Columns("M31Tot")
            Me.dcM32Tot = Me.Columns("M32Tot")
            Me.dcM33Tot = Me.Columns("M33Tot")
            Me.dcM34Calc = Me.Columns("M34Calc")
            Me.dcM34c1 = Me.Columns("M34c1")
            Me.dcM34c2 = Me.Columns("M34c2")
            Me.dcM34c3 = Me.Columns("M34c3")
            Me.dcM34c4 = Me.Columns("M34c4")
            Me.dcM34c5 = Me.Columns("M34c5")
            Me.dcM35c1 = Me.Columns("M35c1")
            Me.dcM35Spese = Me.Columns("M35Spese")
            Me.dcM35c3 = Me.Columns("M35c3")
            Me.dcM36c1 = Me.Columns("M36c1")
            Me.dcM36c2 = Me.Columns("M36c2")
            Me.dcM37c1 = Me.Columns("M37c1")
            Me.dcM37c2 = Me.Columns("M37c2")
            Me.dcM37c3 = Me.Columns("M37c3")
            Me.dcM37c4 = Me.Columns("M37c4")
            Me.dcM37c5 = Me.Columns("M37c5")
            Me.dcM37c6 = Me.Columns("M37c6")
            Me.dcM37c7 = Me.Columns("M37c7")
            Me.dcM37c8 = Me.Columns("M37c8")
            Me.dcM37c9 = Me.Columns("M37c9")
            Me.dcM38c1 = Me.Columns("M38c1")
            Me.dcM38c2 = Me.Columns("M38c2")
            Me.dcM38c3 = Me.Columns("M38c3")
            Me.dcM38c4 = Me.Columns("M38c4")
            Me.dcM39Quota = Me.Columns("M39Quota")
            Me.dcM39Aliq = Me.Columns("M39Aliq")
            Me.dcM39Imp = Me.Columns("M39Imp")
            Me.dcM39Magg = Me.Columns("M39Magg")
            Me.dcM39Tot = Me.Columns("M39Tot")
            Me.dcM39c5 = Me.Columns("M39c5")
            Me.dcM51Opzione = Me.Columns("M51Opzione")
            Me.dcM51IEsercizio = Me.Columns("M51IEsercizio")
            Me.dcM51CodCom = Me.Columns("M51CodCom")
            Me.dcM51Si = Me.Columns("M51Si")
            Me.dcM51No = Me.Columns("M51No")
            Me.dcM51RevocaOpz = Me.Columns("M51RevocaOpz")
            Me.dcM52CodEstc1 = Me.Columns("M52CodEstc1")
            Me.dcM52CodEstc2 = Me.Columns("M52CodEstc2")
            Me.dcM53CodEstc1 = Me.Columns("M53CodEstc1")
            Me.dcM53CodEstc2 = Me.Columns("M53CodEstc2")
            Me.dcM53CodEstc3 = Me.Columns("M53CodEstc3")
            Me.dcM53CodEstc4 = Me.Columns("M53CodEstc4")
            Me.dcM54CodEst = Me.Columns("M54CodEst")
            Me.dcM54ReddPensEst = Me.Columns("M54ReddPensEst")
            Me.dcM54ReddProdEst = Me.Columns("M54ReddProdEst")
            Me.dcM54ImpSost = Me.Columns("M54ImpSost")
            Me.dcM62c1 = Me.Columns("M62c1")
            Me.dcM62c2 = Me.Columns("M62c2")
            Me.dcM62c3 = Me.Columns("M62c3")
            Me.dcM62c4 = Me.Columns("M62c4")
            Me.dcM62c5 = Me.Columns("M62c5")
            Me.dcM62c6 = Me.Columns("M62c6")
            Me.dcM63NumMod = Me.Columns("M63NumMod")
            Me.dcM63Tot = Me.Columns("M63Tot")
            Me.dcM71c1 = Me.Columns("M71c1")
            Me.dcM71c2 = Me.Columns("M71c2")
            Me.dcM71c3 = Me.Columns("M71c3")
            Me.dcRataI_Nov = Me.Columns("RataI_Nov")
            Me.dcRataII_Nov = Me.Columns("RataII_Nov")
            Me.dcRataIII_Nov = Me.Columns("RataIII_Nov")
            Me.dcM81AltreRitRX = Me.Columns("M81AltreRitRX")
            Me.dcM81TotRitOrd = Me.Columns("M81TotRitOrd")
            Me.dcM82TotImpVers = Me.Columns("M82TotImpVers")
            Me.dcM82TotImpCred = Me.Columns("M82TotImpCred")
            Me.dcM91Tot = Me.Columns("M91Tot")
            Me.dcM91TotTfr = Me.Columns("M91TotTfr")
            ' Sys_NumArc is the third key column, so if it is missing the key columns returned to
            ' callers are incomplete.
            Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
            Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
            Me.dcM37c10 = Me.Columns("M37c10")
            Me.dcM37c11 = Me.Columns("M37c11")
            
        End Sub
        
        ''' <summary>
        ''' Adds the columns in a fixed order, which gives them ordinals 0 to 91 when the table is
        ''' built here, and then adds the composite key. Every column uses MappingType.Element, so
        ''' WriteXml writes each value as a child element of the row element. Only string columns
        ''' get a MaxLength, and only Sys_Identity and Sys_NumDic forbid DBNull before the key is
        ''' added.
        ''' </summary>
        Private Sub InitClass()
            
            ' Ordinal 0. With MaxLength 1, assigning a two-character value such as "AB" throws
            ' ArgumentException. DBNull is accepted because AllowDBNull keeps its default True.
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            
            ' Ordinal 1. MaxLength 6 means a seven-character value is rejected with
            ' ArgumentException, while six characters are stored as-is.
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            
            ' Ordinal 2, at most 4 characters; a five-character value is rejected.
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            
            ' Ordinal 3, a one-character string column like FLAG.
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            
            ' Ordinal 4 and first column of the primary key. MaxLength 4 applies to key values
            ' too, so a five-character ChiavePadre cannot be stored and therefore can never be
            ' found by FindByKey.
            Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            ' The PK entry is only metadata in the column's ExtendedProperties; it creates no
            ' constraint by itself. The key is enforced by the UniqueConstraint added at the end
            ' of this method.
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadre)
            
            ' Ordinal 5 and second key column, limited to 3 characters, so "ABCD" is rejected with
            ' ArgumentException.
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            ' Same PK marker as ChiavePadre. Sys_NumArc, the third key column, gets no such entry.
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            
            ' Ordinal 6, Int16, so values run from -32768 to 32767. An Integer such as 40000
            ' written through the untyped Item cannot be stored; the typed row property takes a
            ' Short and cannot express it at all.
            Me.dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcProvenienza)
            
            ' Ordinal 7, one-character string.
            Me.dcForzaQuadro = New DataColumn("ForzaQuadro", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcForzaQuadro.MaxLength = 1
            MyBase.Columns.Add(dcForzaQuadro)
            
            ' Ordinal 8, another Int16 column, read by the row through GetFieldShort without the
            ' Boolean overload that Long columns get.
            Me.dcCalc_M = New DataColumn("Calc_M", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_M)
            
            ' Ordinals 9 and 10 start the Int64 columns. Their row properties are Long and come
            ' with a second, read-only overload taking a Boolean.
            Me.dcM6c1 = New DataColumn("M6c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM6c1)
            
            Me.dcM6c2 = New DataColumn("M6c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM6c2)
            
            ' Ordinal 11. Although it stands apart in name, it is typed Int64 like its neighbours
            ' and gets the same pair of Long row properties.
            Me.dcFiller01 = New DataColumn("Filler01", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller01)
            
            ' Ordinals 12 to 15. M21RitPignoramento sits between M21c2 and M21c3, so code that
            ' walks columns by ordinal must not assume M21c3 directly follows M21c2.
            Me.dcM21c1 = New DataColumn("M21c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM21c1)
            
            Me.dcM21c2 = New DataColumn("M21c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM21c2)
            
            Me.dcM21RitPignoramento = New DataColumn("M21RitPignoramento", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM21RitPignoramento)
            
            Me.dcM21c3 = New DataColumn("M21c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM21c3)
            
            ' Ordinals 16 and 17, Int64.
            Me.dcM22c1 = New DataColumn("M22c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM22c1)
            
            Me.dcM22c2 = New DataColumn("M22c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM22c2)
            
            ' Ordinals 18, 19 and 20, three consecutive Int64 columns.
            Me.dcM31Tot = New DataColumn("M31Tot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM31Tot)
            
            Me.dcM32Tot = New DataColumn("M32Tot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM32Tot)
            
            Me.dcM33Tot = New DataColumn("M33Tot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM33Tot)
            
            ' Ordinal 21 is an Int16 inside a run of Int64 columns, so its row property is Short
            ' and has no Boolean overload, unlike M34c1 to M34c5.
            Me.dcM34Calc = New DataColumn("M34Calc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM34Calc)
            
            ' Ordinals 22 to 26, five Int64 columns, each with the Long property pair.
            Me.dcM34c1 = New DataColumn("M34c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM34c1)
            
            Me.dcM34c2 = New DataColumn("M34c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM34c2)
            
            Me.dcM34c3 = New DataColumn("M34c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM34c3)
            
            Me.dcM34c4 = New DataColumn("M34c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM34c4)
            
            Me.dcM34c5 = New DataColumn("M34c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM34c5)
            
            ' Ordinals 27 to 29; M35Spese occupies the middle position between M35c1 and M35c3.
            Me.dcM35c1 = New DataColumn("M35c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM35c1)
            
            Me.dcM35Spese = New DataColumn("M35Spese", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM35Spese)
            
            Me.dcM35c3 = New DataColumn("M35c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM35c3)
            
            ' Ordinals 30 and 31, Int64.
            Me.dcM36c1 = New DataColumn("M36c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM36c1)
            
            Me.dcM36c2 = New DataColumn("M36c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM36c2)
            
            ' Ordinals 32 to 36. The M37 numeric run is interrupted by the string column M37c6 at
            ' ordinal 37.
            Me.dcM37c1 = New DataColumn("M37c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM37c1)
            
            Me.dcM37c2 = New DataColumn("M37c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM37c2)
            
            Me.dcM37c3 = New DataColumn("M37c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM37c3)
            
            Me.dcM37c4 = New DataColumn("M37c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM37c4)
            
            Me.dcM37c5 = New DataColumn("M37c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM37c5)
            
            ' Ordinal 37. This is the only string column among the M37 columns and holds at most
            ' one character; its row property is a plain String with no Boolean overload.
            Me.dcM37c6 = New DataColumn("M37c6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcM37c6.MaxLength = 1
            MyBase.Columns.Add(dcM37c6)
            
            ' Ordinals 38 to 40. M37c10 and M37c11 are added near the end of this method, at
            ' ordinals 90 and 91, not after M37c9.
            Me.dcM37c7 = New DataColumn("M37c7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM37c7)
            
            Me.dcM37c8 = New DataColumn("M37c8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM37c8)
            
            Me.dcM37c9 = New DataColumn("M37c9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM37c9)
            
            ' Ordinals 41 to 44, four Int64 columns.
            Me.dcM38c1 = New DataColumn("M38c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM38c1)
            
            Me.dcM38c2 = New DataColumn("M38c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM38c2)
            
            Me.dcM38c3 = New DataColumn("M38c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM38c3)
            
            Me.dcM38c4 = New DataColumn("M38c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM38c4)
            
            ' Ordinal 45, Int64, first of the six M39 columns.
            Me.dcM39Quota = New DataColumn("M39Quota", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM39Quota)
            
            ' Ordinal 46, Decimal, so fractional values such as 12.5 are kept exactly, unlike the
            ' Int64 neighbours. Its row properties use GetFieldDec.
            Me.dcM39Aliq = New DataColumn("M39Aliq", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM39Aliq)
            
            ' Ordinal 47, Int64 again.
            Me.dcM39Imp = New DataColumn("M39Imp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM39Imp)
            
            ' Ordinal 48, the second Decimal column in the M39 group.
            Me.dcM39Magg = New DataColumn("M39Magg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM39Magg)
            
            ' Ordinals 49 and 50, the last two M39 columns, both Int64.
            Me.dcM39Tot = New DataColumn("M39Tot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM39Tot)
            
            Me.dcM39c5 = New DataColumn("M39c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM39c5)
            
            ' Ordinal 51 opens a block of string columns running through ordinal 63. This one
            ' holds one character.
            Me.dcM51Opzione = New DataColumn("M51Opzione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcM51Opzione.MaxLength = 1
            MyBase.Columns.Add(dcM51Opzione)
            
            ' Ordinal 52, at most 4 characters.
            Me.dcM51IEsercizio = New DataColumn("M51IEsercizio", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcM51IEsercizio.MaxLength = 4
            MyBase.Columns.Add(dcM51IEsercizio)
            
            ' Ordinal 53, at most 4 characters; a five-character value is rejected by MaxLength.
            Me.dcM51CodCom = New DataColumn("M51CodCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcM51CodCom.MaxLength = 4
            MyBase.Columns.Add(dcM51CodCom)
            
            ' Ordinals 54 and 55 are separate one-character columns. Nothing in this schema makes
            ' them exclusive, so both can be set on the same row.
            Me.dcM51Si = New DataColumn("M51Si", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcM51Si.MaxLength = 1
            MyBase.Columns.Add(dcM51Si)
            
            Me.dcM51No = New DataColumn("M51No", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcM51No.MaxLength = 1
            MyBase.Columns.Add(dcM51No)
            
            ' Ordinal 56, one character.
            Me.dcM51RevocaOpz = New DataColumn("M51RevocaOpz", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcM51RevocaOpz.MaxLength = 1
            MyBase.Columns.Add(dcM51RevocaOpz)
            
            ' Ordinals 57 and 58, each limited to 3 characters.
            Me.dcM52CodEstc1 = New DataColumn("M52CodEstc1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcM52CodEstc1.MaxLength = 3
            MyBase.Columns.Add(dcM52CodEstc1)
            
            Me.dcM52CodEstc2 = New DataColumn("M52CodEstc2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcM52CodEstc2.MaxLength = 3
            MyBase.Columns.Add(dcM52CodEstc2)
            
            ' Ordinals 59 to 62, four more 3-character string columns.
            Me.dcM53CodEstc1 = New DataColumn("M53CodEstc1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcM53CodEstc1.MaxLength = 3
            MyBase.Columns.Add(dcM53CodEstc1)
            
            Me.dcM53CodEstc2 = New DataColumn("M53CodEstc2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcM53CodEstc2.MaxLength = 3
            MyBase.Columns.Add(dcM53CodEstc2)
            
            Me.dcM53CodEstc3 = New DataColumn("M53CodEstc3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcM53CodEstc3.MaxLength = 3
            MyBase.Columns.Add(dcM53CodEstc3)
            
            Me.dcM53CodEstc4 = New DataColumn("M53CodEstc4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcM53CodEstc4.MaxLength = 3
            MyBase.Columns.Add(dcM53CodEstc4)
            
            ' Ordinal 63, the last string column before the numeric M54 values, also limited to 3
            ' characters.
            Me.dcM54CodEst = New DataColumn("M54CodEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcM54CodEst.MaxLength = 3
            MyBase.Columns.Add(dcM54CodEst)
            
            ' Ordinals 64 to 66, Int64 columns following M54CodEst.
            Me.dcM54ReddPensEst = New DataColumn("M54ReddPensEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM54ReddPensEst)
            
            Me.dcM54ReddProdEst = New DataColumn("M54ReddProdEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM54ReddProdEst)
            
            Me.dcM54ImpSost = New DataColumn("M54ImpSost", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM54ImpSost)
            
            ' Ordinals 67 to 72, six Int64 columns with the Long property pair.
            Me.dcM62c1 = New DataColumn("M62c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM62c1)
            
            Me.dcM62c2 = New DataColumn("M62c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM62c2)
            
            Me.dcM62c3 = New DataColumn("M62c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM62c3)
            
            Me.dcM62c4 = New DataColumn("M62c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM62c4)
            
            Me.dcM62c5 = New DataColumn("M62c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM62c5)
            
            Me.dcM62c6 = New DataColumn("M62c6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM62c6)
            
            ' Ordinal 73 is Int16, so its row property is Short and has no Boolean overload.
            Me.dcM63NumMod = New DataColumn("M63NumMod", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM63NumMod)
            
            ' Ordinal 74, Int64.
            Me.dcM63Tot = New DataColumn("M63Tot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM63Tot)
            
            ' Ordinal 75 is Int16, read through GetFieldShort by its row property.
            Me.dcM71c1 = New DataColumn("M71c1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM71c1)
            
            ' Ordinals 76 and 77, Int64.
            Me.dcM71c2 = New DataColumn("M71c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM71c2)
            
            Me.dcM71c3 = New DataColumn("M71c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM71c3)
            
            ' Ordinals 78 to 80 are Decimal. Their row properties use GetFieldDec, each with a
            ' Boolean overload like the Long columns.
            Me.dcRataI_Nov = New DataColumn("RataI_Nov", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRataI_Nov)
            
            Me.dcRataII_Nov = New DataColumn("RataII_Nov", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRataII_Nov)
            
            Me.dcRataIII_Nov = New DataColumn("RataIII_Nov", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRataIII_Nov)
            
            ' Ordinals 81 and 82, Int64.
            Me.dcM81AltreRitRX = New DataColumn("M81AltreRitRX", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM81AltreRitRX)
            
            Me.dcM81TotRitOrd = New DataColumn("M81TotRitOrd", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM81TotRitOrd)
            
            ' Ordinals 83 and 84, Int64.
            Me.dcM82TotImpVers = New DataColumn("M82TotImpVers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM82TotImpVers)
            
            Me.dcM82TotImpCred = New DataColumn("M82TotImpCred", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM82TotImpCred)
            
            ' Ordinals 85 and 86, the last Int64 pair before the Sys_ columns.
            Me.dcM91Tot = New DataColumn("M91Tot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM91Tot)
            
            Me.dcM91TotTfr = New DataColumn("M91TotTfr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM91TotTfr)
            
            ' Ordinal 87 and third key column, at most 3 characters, so "0001" is rejected while
            ' "001" fits. It is a string, so "1" and "001" are different key values.
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            
            ' Ordinal 88, Int32, and the only column with automatic values.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Set explicitly, so a row carrying DBNull here throws NoNullAllowedException when it
            ' is added.
            Me.dcSys_Identity.AllowDBNull = False
            ' With seed 1 and step 1, rows receive 1, 2, 3 and so on in the order NewRow is
            ' called. A row created but never added still uses up its number. The column is not
            ' part of the key, so uniqueness is not enforced on it.
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            
            ' Ordinal 89, Int32 with no default value.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' With no default, a new row holds DBNull here, so Sys_NumDic must be assigned before
            ' Add_740_662Row or the add throws NoNullAllowedException.
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            
            ' Ordinals 90 and 91. These belong to the M37 group by name but come last in the
            ' table, so positional readers must not expect them after M37c9.
            Me.dcM37c10 = New DataColumn("M37c10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM37c10)
            
            Me.dcM37c11 = New DataColumn("M37c11", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM37c11)
            
            ' The third argument True makes this the table's PrimaryKey, which sets AllowDBNull
            ' False on all three columns and lets Rows.Find in FindByKey work. Example: keys
            ' ("A","B","001") and ("A","B","002") coexist, but adding a second ("A","B","001")
            ' throws ConstraintException. With the default CaseSensitive False, "a" and "A" count
            ' as the same key value.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_662", New DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_NumArc}, True))
            
        End Sub
        
        ''' <summary>
        ''' Read-only accessors for the cached column fields. Each returns whatever InitClass or
        ''' InitVars last stored, which is Nothing for a column missing from a merged schema, and
        ''' row properties fail in that case because they call Item with the returned column.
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
        
        ''' <summary>
        ''' Together with ChiaveCustomColumn and Sys_NumArcColumn this gives the three key columns,
        ''' in the same order the constraint and FindByKey use.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return Me.dcChiavePadre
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
        
        Public ReadOnly Property ForzaQuadroColumn() As DataColumn
            Get
                Return Me.dcForzaQuadro
            End Get
        End Property
        
        Public ReadOnly Property Calc_MColumn() As DataColumn
            Get
                Return Me.dcCalc_M
            End Get
        End Property
        
        Public ReadOnly Property M6c1Column() As DataColumn
            Get
                Return Me.dcM6c1
            End Get
        End Property
        
        Public ReadOnly Property M6c2Column() As DataColumn
            Get
                Return Me.dcM6c2
            End Get
        End Property
        
        Public ReadOnly Property Filler01Column() As DataColumn
            Get
                Return Me.dcFiller01
            End Get
        End Property
        
        Public ReadOnly Property M21c1Column() As DataColumn
            Get
                Return Me.dcM21c1
            End Get
        End Property
        
        Public ReadOnly Property M21c2Column() As DataColumn
            Get
                Return Me.dcM21c2
            End Get
        End Property
        
        Public ReadOnly Property M21RitPignoramentoColumn() As DataColumn
            Get
                Return Me.dcM21RitPignoramento
            End Get
        End Property
        
        Public ReadOnly Property M21c3Column() As DataColumn
            Get
                Return Me.dcM21c3
            End Get
        End Property
        
        Public ReadOnly Property M22c1Column() As DataColumn
            Get
                Return Me.dcM22c1
            End Get
        End Property
        
        Public ReadOnly Property M22c2Column() As DataColumn
            Get
                Return Me.dcM22c2
            End Get
        End Property
        
        Public ReadOnly Property M31TotColumn() As DataColumn
            Get
                Return Me.dcM31Tot
            End Get
        End Property
        
        Public ReadOnly Property M32TotColumn() As DataColumn
            Get
                Return Me.dcM32Tot
            End Get
        End Property
        
        Public ReadOnly Property M33TotColumn() As DataColumn
            Get
                Return Me.dcM33Tot
            End Get
        End Property
        
        Public ReadOnly Property M34CalcColumn() As DataColumn
            Get
                Return Me.dcM34Calc
            End Get
        End Property
        
        Public ReadOnly Property M34c1Column() As DataColumn
            Get
                Return Me.dcM34c1
            End Get
        End Property
        
        Public ReadOnly Property M34c2Column() As DataColumn
            Get
                Return Me.dcM34c2
            End Get
        End Property
        
        Public ReadOnly Property M34c3Column() As DataColumn
            Get
                Return Me.dcM34c3
            End Get
        End Property
        
        Public ReadOnly Property M34c4Column() As DataColumn
            Get
                Return Me.dcM34c4
            End Get
        End Property
        
        Public ReadOnly Property M34c5Column() As DataColumn
            Get
                Return Me.dcM34c5
            End Get
        End Property
        
        Public ReadOnly Property M35c1Column() As DataColumn
            Get
                Return Me.dcM35c1
            End Get
        End Property
        
        Public ReadOnly Property M35SpeseColumn() As DataColumn
            Get
                Return Me.dcM35Spese
            End Get
        End Property
        
        Public ReadOnly Property M35c3Column() As DataColumn
            Get
                Return Me.dcM35c3
            End Get
        End Property
        
        Public ReadOnly Property M36c1Column() As DataColumn
            Get
                Return Me.dcM36c1
            End Get
        End Property
        
        Public ReadOnly Property M36c2Column() As DataColumn
            Get
                Return Me.dcM36c2
            End Get
        End Property
        
        Public ReadOnly Property M37c1Column() As DataColumn
            Get
                Return Me.dcM37c1
            End Get
        End Property
        
        Public ReadOnly Property M37c2Column() As DataColumn
            Get
                Return Me.dcM37c2
            End Get
        End Property
        
        Public ReadOnly Property M37c3Column() As DataColumn
            Get
                Return Me.dcM37c3
            End Get
        End Property
        
        Public ReadOnly Property M37c4Column() As DataColumn
            Get
                Return Me.dcM37c4
            End Get
        End Property
        
        Public ReadOnly Property M37c5Column() As DataColumn
            Get
                Return Me.dcM37c5
            End Get
        End Property
        
        Public ReadOnly Property M37c6Column() As DataColumn
            Get
                Return Me.dcM37c6
            End Get
        End Property
        
        Public ReadOnly Property M37c7Column() As DataColumn
            Get
                Return Me.dcM37c7
            End Get
        End Property
        
        Public ReadOnly Property M37c8Column() As DataColumn
            Get
                Return Me.dcM37c8
            End Get
        End Property
        
        Public ReadOnly Property M37c9Column() As DataColumn
            Get
                Return Me.dcM37c9
            End Get
        End Property
        
        Public ReadOnly Property M38c1Column() As DataColumn
            Get
                Return Me.dcM38c1
            End Get
        End Property
        
        Public ReadOnly Property M38c2Column() As DataColumn
            Get
                Return Me.dcM38c2
            End Get
        End Property
        
        Public ReadOnly Property M38c3Column() As DataColumn
            Get
                Return Me.dcM38c3
            End Get
        End Property
        
        Public ReadOnly Property M38c4Column() As DataColumn
            Get
                Return Me.dcM38c4
            End Get
        End Property
        
        Public ReadOnly Property M39QuotaColumn() As DataColumn
            Get
                Return Me.dcM39Quota
            End Get
        End Property
        
        Public ReadOnly Property M39AliqColumn() As DataColumn
            Get
                Return Me.dcM39Aliq
            End Get
        End Property
        
        Public ReadOnly Property M39ImpColumn() As DataColumn
            Get
                Return Me.dcM39Imp
            End Get
        End Property
        
        Public ReadOnly Property M39MaggColumn() As DataColumn
            Get
                Return Me.dcM39Magg
            End Get
        End Property
        
        Public ReadOnly Property M39TotColumn() As DataColumn
            Get
                Return Me.dcM39Tot
            End Get
        End Property
        
        Public ReadOnly Property M39c5Column() As DataColumn
            Get
                Return Me.dcM39c5
            End Get
        End Property
        
        Public ReadOnly Property M51OpzioneColumn() As DataColumn
            Get
                Return Me.dcM51Opzione
            End Get
        End Property
        
        Public ReadOnly Property M51IEsercizioColumn() As DataColumn
            Get
                Return Me.dcM51IEsercizio
            End Get
        End Property
        
        Public ReadOnly Property M51CodComColumn() As DataColumn
            Get
                Return Me.dcM51CodCom
            End Get
        End Property
        
        Public ReadOnly Property M51SiColumn() As DataColumn
            Get
                Return Me.dcM51Si
            End Get
        End Property
        
        Public ReadOnly Property M51NoColumn() As DataColumn
            Get
                Return Me.dcM51No
            End Get
        End Property
        
        Public ReadOnly Property M51RevocaOpzColumn() As DataColumn
            Get
                Return Me.dcM51RevocaOpz
            End Get
        End Property
        
        Public ReadOnly Property M52CodEstc1Column() As DataColumn
            Get
                Return Me.dcM52CodEstc1
            End Get
        End Property
        
        Public ReadOnly Property M52CodEstc2Column() As DataColumn
            Get
                Return Me.dcM52CodEstc2
            End Get
        End Property
        
        Public ReadOnly Property M53CodEstc1Column() As DataColumn
            Get
                Return Me.dcM53CodEstc1
            End Get
        End Property
        
        Public ReadOnly Property M53CodEstc2Column() As DataColumn
            Get
                Return Me.dcM53CodEstc2
            End Get
        End Property
        
        Public ReadOnly Property M53CodEstc3Column() As DataColumn
            Get
                Return Me.dcM53CodEstc3
            End Get
        End Property
        
        Public ReadOnly Property M53CodEstc4Column() As DataColumn
            Get
                Return Me.dcM53CodEstc4
            End Get
        End Property
        
        Public ReadOnly Property M54CodEstColumn() As DataColumn
            Get
                Return Me.dcM54CodEst
            End Get
        End Property
        
        Public ReadOnly Property M54ReddPensEstColumn() As DataColumn
            Get
                Return Me.dcM54ReddPensEst
            End Get
        End Property
        
        Public ReadOnly Property M54ReddProdEstColumn() As DataColumn
            Get
                Return Me.dcM54ReddProdEst
            End Get
        End Property
        
        Public ReadOnly Property M54ImpSostColumn() As DataColumn
            Get
                Return Me.dcM54ImpSost
            End Get
        End Property
        
        Public ReadOnly Property M62c1Column() As DataColumn
            Get
                Return Me.dcM62c1
            End Get
        End Property
        
        Public ReadOnly Property M62c2Column() As DataColumn
            Get
                Return Me.dcM62c2
            End Get
        End Property
        
        Public ReadOnly Property M62c3Column() As DataColumn
            Get
                Return Me.dcM62c3
            End Get
        End Property
        
        Public ReadOnly Property M62c4Column() As DataColumn
            Get
                Return Me.dcM62c4
            End Get
        End Property
        
        Public ReadOnly Property M62c5Column() As DataColumn
            Get
                Return Me.dcM62c5
            End Get
        End Property
        
        Public ReadOnly Property M62c6Column() As DataColumn
            Get
                Return Me.dcM62c6
            End Get
        End Property
        
        Public ReadOnly Property M63NumModColumn() As DataColumn
            Get
                Return Me.dcM63NumMod
            End Get
        End Property
        
        Public ReadOnly Property M63TotColumn() As DataColumn
            Get
                Return Me.dcM63Tot
            End Get
        End Property
        
        Public ReadOnly Property M71c1Column() As DataColumn
            Get
                Return Me.dcM71c1
            End Get
        End Property
        
        Public ReadOnly Property M71c2Column() As DataColumn
            Get
                Return Me.dcM71c2
            End Get
        End Property
        
        Public ReadOnly Property M71c3Column() As DataColumn
            Get
                Return Me.dcM71c3
            End Get
        End Property
        
        Public ReadOnly Property RataI_NovColumn() As DataColumn
            Get
                Return Me.dcRataI_Nov
            End Get
        End Property
        
        Public ReadOnly Property RataII_NovColumn() As DataColumn
            Get
                Return Me.dcRataII_Nov
            End Get
        End Property
        
        Public ReadOnly Property RataIII_NovColumn() As DataColumn
            Get
                Return Me.dcRataIII_Nov
            End Get
        End Property
        
        Public ReadOnly Property M81AltreRitRXColumn() As DataColumn
            Get
                Return Me.dcM81AltreRitRX
            End Get
        End Property
        
        Public ReadOnly Property M81TotRitOrdColumn() As DataColumn
            Get
                Return Me.dcM81TotRitOrd
            End Get
        End Property
        
        Public ReadOnly Property M82TotImpVersColumn() As DataColumn
            Get
                Return Me.dcM82TotImpVers
            End Get
        End Property
        
        Public ReadOnly Property M82TotImpCredColumn() As DataColumn
            Get
                Return Me.dcM82TotImpCred
            End Get
        End Property
        
        Public ReadOnly Property M91TotColumn() As DataColumn
            Get
                Return Me.dcM91Tot
            End Get
        End Property
        
        Public ReadOnly Property M91TotTfrColumn() As DataColumn
            Get
                Return Me.dcM91TotTfr
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the auto-increment column, so callers can inspect its seed and step settings or
        ''' the values already assigned.
        ''' </summary>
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
        
        Public ReadOnly Property M37c10Column() As DataColumn
            Get
                Return Me.dcM37c10
            End Get
        End Property
        
        Public ReadOnly Property M37c11Column() As DataColumn
            Get
                Return Me.dcM37c11
            End Get
        End Property
        
        ''' <summary>
        ''' Same as Rows.Count, so rows marked Deleted but not yet accepted are still counted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default property, so table(0) yields the first row already typed. An index outside 0 to
        ''' Count-1 throws IndexOutOfRangeException, and Deleted rows are returned like any other.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_662Row
            Get
                Return CType(Me.Rows(index),_740_662Row)
            End Get
        End Property
        
        ''' <summary>
        ''' DataTable.Clone copies structure without rows. InitVars then rebinds the column fields
        ''' by name to the clone's own columns, so typed access on the clone does not use the
        ''' original's DataColumn objects.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_662DataTable = CType(MyBase.Clone,_740_662DataTable)
            cln.InitVars()
            Return cln
        End Function
        
        ''' <summary>
        ''' The row is detached: it has its Sys_Identity number but is not in Rows until
        ''' Add_740_662Row is called. The CType succeeds because NewRow builds rows through the
        ''' NewRowFromBuilder override below.
        ''' </summary>
        Public Function New_740_662Row() As _740_662Row
            Return CType(Me.NewRow,_740_662Row)
        End Function
        
        ''' <summary>
        ''' DataRowCollection.Remove takes the row out of the table at once instead of marking it
        ''' Deleted, so no pending deletion is left for change tracking.
        ''' </summary>
        Public Sub Remove_740_662Row(ByVal row As _740_662Row)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' All checks run here. A duplicate or null key throws ConstraintException or
        ''' NoNullAllowedException, a DBNull Sys_NumDic throws NoNullAllowedException, and a row
        ''' already belonging to a table is rejected with ArgumentException.
        ''' </summary>
        Public Sub Add_740_662Row(ByVal row As _740_662Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Delegates to the Rows enumerator. Items come back as Object, so a For Each loop variable
        ''' declared as _740_662Row performs the cast on each row.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' DataTable calls this for every row it creates, whether through NewRow, Merge or loading,
        ''' so every row in this table is a _740_662Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_662Row(builder)
        End Function
        
        ''' <summary>
        ''' Tells DataTable which row type to use when it builds typed arrays, for example those
        ''' returned by Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As Type
            Return GetType(_740_662Row)
        End Function
        
        ''' <summary>
        ''' Argument order must match the constraint's column order: ChiavePadre, ChiaveCustom,
        ''' Sys_NumArc. FindByKey("A","B","001") returns the row with those three values, or Nothing
        ''' when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_662Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}),_740_662Row)
        End Function
    End Class
    
    
    ''' <summary>
    ''' Typed row. Each property locates its column through the owning table's cached fields and
    ''' delegates reading and writing to helper methods inherited from DataRowBase.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_662Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' Set once in the constructor and used by every property to find its column.
        ''' </summary>
        Private dt740_662 As _740_662DataTable
        
        ''' <summary>
        ''' Friend, and within this file only NewRowFromBuilder calls it, so the row's Table is
        ''' always a _740_662DataTable and the CType below succeeds.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_662 = CType(Me.Table,_740_662DataTable)
            
        End Sub
        
        ''' <summary>
        ''' Pattern shared by every property below. The getter reads the cell with Item(column) and
        ''' passes it, together with the column name, to a typed helper (GetFieldString here). The
        ''' setter passes the current cell value, the new value and the column name to SetField and
        ''' assigns nothing itself, so SetField alone decides how the cell changes.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_662.FLAGColumn), Me.dt740_662.FLAGColumn.ColumnName)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.FLAGColumn), value, Me.dt740_662.FLAGColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' String property over the six-character column, read through GetFieldString like every
        ''' String property in this class.
        ''' </summary>
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_662.DatVarColumn), Me.dt740_662.DatVarColumn.ColumnName)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.DatVarColumn), value, Me.dt740_662.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_662.OraVarColumn), Me.dt740_662.OraVarColumn.ColumnName)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.OraVarColumn), value, Me.dt740_662.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_662.FlagEditColumn), Me.dt740_662.FlagEditColumn.ColumnName)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.FlagEditColumn), value, Me.dt740_662.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Key column. Changing it on a row already in the table re-checks the primary key, so a
        ''' value that duplicates another row's key throws ConstraintException once it reaches the
        ''' column.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_662.ChiavePadreColumn), Me.dt740_662.ChiavePadreColumn.ColumnName)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.ChiavePadreColumn), value, Me.dt740_662.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Second key column; the same uniqueness rule as ChiavePadre applies to the three key
        ''' values taken together.
        ''' </summary>
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_662.ChiaveCustomColumn), Me.dt740_662.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.ChiaveCustomColumn), value, Me.dt740_662.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Short properties call GetFieldShort with just the value and the name, with no Boolean
        ''' flag, so no second overload exists for them.
        ''' </summary>
        Public Property Provenienza() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_662.ProvenienzaColumn), Me.dt740_662.ProvenienzaColumn.ColumnName)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.ProvenienzaColumn), value, Me.dt740_662.ProvenienzaColumn.ColumnName)
            End Set
        End Property
        
        Public Property ForzaQuadro() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_662.ForzaQuadroColumn), Me.dt740_662.ForzaQuadroColumn.ColumnName)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.ForzaQuadroColumn), value, Me.dt740_662.ForzaQuadroColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Same Short pattern as Provenienza, over the Int16 column at ordinal 8.
        ''' </summary>
        Public Property Calc_M() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_662.Calc_MColumn), Me.dt740_662.Calc_MColumn.ColumnName)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.Calc_MColumn), value, Me.dt740_662.Calc_MColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Every Long getter calls GetFieldlong with False as its third argument. The read-only
        ''' overload that follows passes the caller's bolNegative instead, and that is the only
        ''' difference between the two.
        ''' </summary>
        Public Property M6c1() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M6c1Column), Me.dt740_662.M6c1Column.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M6c1Column), value, Me.dt740_662.M6c1Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic picks between the two by arguments: row.M6c1 uses the property above, while
        ''' row.M6c1(True) uses this one. Being ReadOnly, it has no setter, so writes always go
        ''' through the parameterless property.
        ''' </summary>
        Public ReadOnly Property M6c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M6c1Column), Me.dt740_662.M6c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M6c2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M6c2Column), Me.dt740_662.M6c2Column.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M6c2Column), value, Me.dt740_662.M6c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M6c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M6c2Column), Me.dt740_662.M6c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same Long pair as the other Int64 columns, despite the name.
        ''' </summary>
        Public Property Filler01() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.Filler01Column), Me.dt740_662.Filler01Column.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.Filler01Column), value, Me.dt740_662.Filler01Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Filler01(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.Filler01Column), Me.dt740_662.Filler01Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M21c1() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M21c1Column), Me.dt740_662.M21c1Column.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M21c1Column), value, Me.dt740_662.M21c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M21c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M21c1Column), Me.dt740_662.M21c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M21c2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M21c2Column), Me.dt740_662.M21c2Column.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M21c2Column), value, Me.dt740_662.M21c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M21c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M21c2Column), Me.dt740_662.M21c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Long pair for the column that sits between M21c2 and M21c3.
        ''' </summary>
        Public Property M21RitPignoramento() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M21RitPignoramentoColumn), Me.dt740_662.M21RitPignoramentoColumn.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M21RitPignoramentoColumn), value, Me.dt740_662.M21RitPignoramentoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M21RitPignoramento(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M21RitPignoramentoColumn), Me.dt740_662.M21RitPignoramentoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M21c3() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M21c3Column), Me.dt740_662.M21c3Column.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M21c3Column), value, Me.dt740_662.M21c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M21c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M21c3Column), Me.dt740_662.M21c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M22c1() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M22c1Column), Me.dt740_662.M22c1Column.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M22c1Column), value, Me.dt740_662.M22c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M22c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M22c1Column), Me.dt740_662.M22c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M22c2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M22c2Column), Me.dt740_662.M22c2Column.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M22c2Column), value, Me.dt740_662.M22c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M22c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M22c2Column), Me.dt740_662.M22c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' First of the three Tot columns, each following the same Long pair.
        ''' </summary>
        Public Property M31Tot() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M31TotColumn), Me.dt740_662.M31TotColumn.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M31TotColumn), value, Me.dt740_662.M31TotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M31Tot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M31TotColumn), Me.dt740_662.M31TotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M32Tot() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M32TotColumn), Me.dt740_662.M32TotColumn.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M32TotColumn), value, Me.dt740_662.M32TotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M32Tot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M32TotColumn), Me.dt740_662.M32TotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M33Tot() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M33TotColumn), Me.dt740_662.M33TotColumn.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M33TotColumn), value, Me.dt740_662.M33TotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M33Tot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M33TotColumn), Me.dt740_662.M33TotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Short, because the column is Int16, so unlike the M34c1 to M34c5 properties that follow
        ''' it has no Boolean overload.
        ''' </summary>
        Public Property M34Calc() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_662.M34CalcColumn), Me.dt740_662.M34CalcColumn.ColumnName)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M34CalcColumn), value, Me.dt740_662.M34CalcColumn.ColumnName)
            End Set
        End Property
        
        Public Property M34c1() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M34c1Column), Me.dt740_662.M34c1Column.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M34c1Column), value, Me.dt740_662.M34c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M34c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M34c1Column), Me.dt740_662.M34c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M34c2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M34c2Column), Me.dt740_662.M34c2Column.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M34c2Column), value, Me.dt740_662.M34c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M34c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M34c2Column), Me.dt740_662.M34c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M34c3() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M34c3Column), Me.dt740_662.M34c3Column.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M34c3Column), value, Me.dt740_662.M34c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M34c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M34c3Column), Me.dt740_662.M34c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M34c4() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M34c4Column), Me.dt740_662.M34c4Column.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M34c4Column), value, Me.dt740_662.M34c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M34c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M34c4Column), Me.dt740_662.M34c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M34c5() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M34c5Column), Me.dt740_662.M34c5Column.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M34c5Column), value, Me.dt740_662.M34c5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M34c5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M34c5Column), Me.dt740_662.M34c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M35c1() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M35c1Column), Me.dt740_662.M35c1Column.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M35c1Column), value, Me.dt740_662.M35c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M35c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M35c1Column), Me.dt740_662.M35c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Long pair for the middle M35 column.
        ''' </summary>
        Public Property M35Spese() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M35SpeseColumn), Me.dt740_662.M35SpeseColumn.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M35SpeseColumn), value, Me.dt740_662.M35SpeseColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M35Spese(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M35SpeseColumn), Me.dt740_662.M35SpeseColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M35c3() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M35c3Column), Me.dt740_662.M35c3Column.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M35c3Column), value, Me.dt740_662.M35c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M35c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M35c3Column), Me.dt740_662.M35c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M36c1() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M36c1Column), Me.dt740_662.M36c1Column.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M36c1Column), value, Me.dt740_662.M36c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M36c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M36c1Column), Me.dt740_662.M36c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M36c2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M36c2Column), Me.dt740_662.M36c2Column.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M36c2Column), value, Me.dt740_662.M36c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M36c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M36c2Column), Me.dt740_662.M36c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M37c1() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M37c1Column), Me.dt740_662.M37c1Column.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M37c1Column), value, Me.dt740_662.M37c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M37c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M37c1Column), Me.dt740_662.M37c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M37c2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M37c2Column), Me.dt740_662.M37c2Column.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M37c2Column), value, Me.dt740_662.M37c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M37c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M37c2Column), Me.dt740_662.M37c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M37c3() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M37c3Column), Me.dt740_662.M37c3Column.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M37c3Column), value, Me.dt740_662.M37c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M37c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M37c3Column), Me.dt740_662.M37c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M37c4() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M37c4Column), Me.dt740_662.M37c4Column.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M37c4Column), value, Me.dt740_662.M37c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M37c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M37c4Column), Me.dt740_662.M37c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M37c5() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M37c5Column), Me.dt740_662.M37c5Column.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M37c5Column), value, Me.dt740_662.M37c5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M37c5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M37c5Column), Me.dt740_662.M37c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' String, because the column is a one-character string, so this M37 member has no Boolean
        ''' overload while its numeric neighbours do.
        ''' </summary>
        Public Property M37c6() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_662.M37c6Column), Me.dt740_662.M37c6Column.ColumnName)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M37c6Column), value, Me.dt740_662.M37c6Column.ColumnName)
            End Set
        End Property
        
        Public Property M37c7() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M37c7Column), Me.dt740_662.M37c7Column.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M37c7Column), value, Me.dt740_662.M37c7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M37c7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M37c7Column), Me.dt740_662.M37c7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M37c8() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M37c8Column), Me.dt740_662.M37c8Column.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M37c8Column), value, Me.dt740_662.M37c8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M37c8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M37c8Column), Me.dt740_662.M37c8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M37c9() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M37c9Column), Me.dt740_662.M37c9Column.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M37c9Column), value, Me.dt740_662.M37c9Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M37c9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M37c9Column), Me.dt740_662.M37c9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M38c1() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M38c1Column), Me.dt740_662.M38c1Column.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M38c1Column), value, Me.dt740_662.M38c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M38c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M38c1Column), Me.dt740_662.M38c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M38c2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M38c2Column), Me.dt740_662.M38c2Column.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M38c2Column), value, Me.dt740_662.M38c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M38c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M38c2Column), Me.dt740_662.M38c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M38c3() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M38c3Column), Me.dt740_662.M38c3Column.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M38c3Column), value, Me.dt740_662.M38c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M38c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M38c3Column), Me.dt740_662.M38c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M38c4() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M38c4Column), Me.dt740_662.M38c4Column.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M38c4Column), value, Me.dt740_662.M38c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M38c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M38c4Column), Me.dt740_662.M38c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M39Quota() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M39QuotaColumn), Me.dt740_662.M39QuotaColumn.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M39QuotaColumn), value, Me.dt740_662.M39QuotaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M39Quota(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M39QuotaColumn), Me.dt740_662.M39QuotaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Decimal properties mirror the Long pattern with GetFieldDec: False in the parameterless
        ''' getter, bolNegative in the overload below.
        ''' </summary>
        Public Property M39Aliq() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_662.M39AliqColumn), Me.dt740_662.M39AliqColumn.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M39AliqColumn), value, Me.dt740_662.M39AliqColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M39Aliq(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_662.M39AliqColumn), Me.dt740_662.M39AliqColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Back to the Long pair between the two Decimal M39 columns.
        ''' </summary>
        Public Property M39Imp() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M39ImpColumn), Me.dt740_662.M39ImpColumn.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M39ImpColumn), value, Me.dt740_662.M39ImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M39Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M39ImpColumn), Me.dt740_662.M39ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Second Decimal pair in the M39 group.
        ''' </summary>
        Public Property M39Magg() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_662.M39MaggColumn), Me.dt740_662.M39MaggColumn.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M39MaggColumn), value, Me.dt740_662.M39MaggColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M39Magg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_662.M39MaggColumn), Me.dt740_662.M39MaggColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M39Tot() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M39TotColumn), Me.dt740_662.M39TotColumn.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M39TotColumn), value, Me.dt740_662.M39TotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M39Tot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M39TotColumn), Me.dt740_662.M39TotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M39c5() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M39c5Column), Me.dt740_662.M39c5Column.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M39c5Column), value, Me.dt740_662.M39c5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M39c5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M39c5Column), Me.dt740_662.M39c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' From here through M54CodEst the properties are Strings over short string columns, each
        ''' with a getter and setter and no overload.
        ''' </summary>
        Public Property M51Opzione() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_662.M51OpzioneColumn), Me.dt740_662.M51OpzioneColumn.ColumnName)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M51OpzioneColumn), value, Me.dt740_662.M51OpzioneColumn.ColumnName)
            End Set
        End Property
        
        Public Property M51IEsercizio() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_662.M51IEsercizioColumn), Me.dt740_662.M51IEsercizioColumn.ColumnName)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M51IEsercizioColumn), value, Me.dt740_662.M51IEsercizioColumn.ColumnName)
            End Set
        End Property
        
        Public Property M51CodCom() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_662.M51CodComColumn), Me.dt740_662.M51CodComColumn.ColumnName)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M51CodComColumn), value, Me.dt740_662.M51CodComColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The Si and No properties are independent. Setting one does not clear the other, because
        ''' each setter touches only its own column.
        ''' </summary>
        Public Property M51Si() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_662.M51SiColumn), Me.dt740_662.M51SiColumn.ColumnName)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M51SiColumn), value, Me.dt740_662.M51SiColumn.ColumnName)
            End Set
        End Property
        
        Public Property M51No() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_662.M51NoColumn), Me.dt740_662.M51NoColumn.ColumnName)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M51NoColumn), value, Me.dt740_662.M51NoColumn.ColumnName)
            End Set
        End Property
        
        Public Property M51RevocaOpz() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_662.M51RevocaOpzColumn), Me.dt740_662.M51RevocaOpzColumn.ColumnName)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M51RevocaOpzColumn), value, Me.dt740_662.M51RevocaOpzColumn.ColumnName)
            End Set
        End Property
        
        Public Property M52CodEstc1() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_662.M52CodEstc1Column), Me.dt740_662.M52CodEstc1Column.ColumnName)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M52CodEstc1Column), value, Me.dt740_662.M52CodEstc1Column.ColumnName)
            End Set
        End Property
        
        Public Property M52CodEstc2() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_662.M52CodEstc2Column), Me.dt740_662.M52CodEstc2Column.ColumnName)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M52CodEstc2Column), value, Me.dt740_662.M52CodEstc2Column.ColumnName)
            End Set
        End Property
        
        Public Property M53CodEstc1() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_662.M53CodEstc1Column), Me.dt740_662.M53CodEstc1Column.ColumnName)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M53CodEstc1Column), value, Me.dt740_662.M53CodEstc1Column.ColumnName)
            End Set
        End Property
        
        Public Property M53CodEstc2() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_662.M53CodEstc2Column), Me.dt740_662.M53CodEstc2Column.ColumnName)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M53CodEstc2Column), value, Me.dt740_662.M53CodEstc2Column.ColumnName)
            End Set
        End Property
        
        Public Property M53CodEstc3() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_662.M53CodEstc3Column), Me.dt740_662.M53CodEstc3Column.ColumnName)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M53CodEstc3Column), value, Me.dt740_662.M53CodEstc3Column.ColumnName)
            End Set
        End Property
        
        Public Property M53CodEstc4() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_662.M53CodEstc4Column), Me.dt740_662.M53CodEstc4Column.ColumnName)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M53CodEstc4Column), value, Me.dt740_662.M53CodEstc4Column.ColumnName)
            End Set
        End Property
        
        Public Property M54CodEst() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_662.M54CodEstColumn), Me.dt740_662.M54CodEstColumn.ColumnName)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M54CodEstColumn), value, Me.dt740_662.M54CodEstColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Long pairs resume for the three Int64 M54 columns.
        ''' </summary>
        Public Property M54ReddPensEst() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M54ReddPensEstColumn), Me.dt740_662.M54ReddPensEstColumn.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M54ReddPensEstColumn), value, Me.dt740_662.M54ReddPensEstColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M54ReddPensEst(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M54ReddPensEstColumn), Me.dt740_662.M54ReddPensEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M54ReddProdEst() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M54ReddProdEstColumn), Me.dt740_662.M54ReddProdEstColumn.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M54ReddProdEstColumn), value, Me.dt740_662.M54ReddProdEstColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M54ReddProdEst(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M54ReddProdEstColumn), Me.dt740_662.M54ReddProdEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M54ImpSost() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M54ImpSostColumn), Me.dt740_662.M54ImpSostColumn.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M54ImpSostColumn), value, Me.dt740_662.M54ImpSostColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M54ImpSost(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M54ImpSostColumn), Me.dt740_662.M54ImpSostColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M62c1() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M62c1Column), Me.dt740_662.M62c1Column.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M62c1Column), value, Me.dt740_662.M62c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M62c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M62c1Column), Me.dt740_662.M62c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M62c2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M62c2Column), Me.dt740_662.M62c2Column.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M62c2Column), value, Me.dt740_662.M62c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M62c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M62c2Column), Me.dt740_662.M62c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M62c3() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M62c3Column), Me.dt740_662.M62c3Column.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M62c3Column), value, Me.dt740_662.M62c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M62c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M62c3Column), Me.dt740_662.M62c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M62c4() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M62c4Column), Me.dt740_662.M62c4Column.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M62c4Column), value, Me.dt740_662.M62c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M62c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M62c4Column), Me.dt740_662.M62c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M62c5() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M62c5Column), Me.dt740_662.M62c5Column.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M62c5Column), value, Me.dt740_662.M62c5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M62c5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M62c5Column), Me.dt740_662.M62c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M62c6() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M62c6Column), Me.dt740_662.M62c6Column.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M62c6Column), value, Me.dt740_662.M62c6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M62c6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M62c6Column), Me.dt740_662.M62c6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Short property without an overload, over the Int16 column at ordinal 73.
        ''' </summary>
        Public Property M63NumMod() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_662.M63NumModColumn), Me.dt740_662.M63NumModColumn.ColumnName)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M63NumModColumn), value, Me.dt740_662.M63NumModColumn.ColumnName)
            End Set
        End Property
        
        Public Property M63Tot() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M63TotColumn), Me.dt740_662.M63TotColumn.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M63TotColumn), value, Me.dt740_662.M63TotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M63Tot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M63TotColumn), Me.dt740_662.M63TotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Short property over the Int16 column at ordinal 75; the two M71 properties that follow
        ''' are Long pairs.
        ''' </summary>
        Public Property M71c1() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt740_662.M71c1Column), Me.dt740_662.M71c1Column.ColumnName)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M71c1Column), value, Me.dt740_662.M71c1Column.ColumnName)
            End Set
        End Property
        
        Public Property M71c2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M71c2Column), Me.dt740_662.M71c2Column.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M71c2Column), value, Me.dt740_662.M71c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M71c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M71c2Column), Me.dt740_662.M71c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M71c3() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M71c3Column), Me.dt740_662.M71c3Column.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M71c3Column), value, Me.dt740_662.M71c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M71c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M71c3Column), Me.dt740_662.M71c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Decimal pairs for the three Rata columns, read through GetFieldDec.
        ''' </summary>
        Public Property RataI_Nov() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_662.RataI_NovColumn), Me.dt740_662.RataI_NovColumn.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.RataI_NovColumn), value, Me.dt740_662.RataI_NovColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RataI_Nov(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_662.RataI_NovColumn), Me.dt740_662.RataI_NovColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RataII_Nov() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_662.RataII_NovColumn), Me.dt740_662.RataII_NovColumn.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.RataII_NovColumn), value, Me.dt740_662.RataII_NovColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RataII_Nov(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_662.RataII_NovColumn), Me.dt740_662.RataII_NovColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RataIII_Nov() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_662.RataIII_NovColumn), Me.dt740_662.RataIII_NovColumn.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.RataIII_NovColumn), value, Me.dt740_662.RataIII_NovColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RataIII_Nov(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt740_662.RataIII_NovColumn), Me.dt740_662.RataIII_NovColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M81AltreRitRX() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M81AltreRitRXColumn), Me.dt740_662.M81AltreRitRXColumn.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M81AltreRitRXColumn), value, Me.dt740_662.M81AltreRitRXColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M81AltreRitRX(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M81AltreRitRXColumn), Me.dt740_662.M81AltreRitRXColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M81TotRitOrd() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M81TotRitOrdColumn), Me.dt740_662.M81TotRitOrdColumn.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M81TotRitOrdColumn), value, Me.dt740_662.M81TotRitOrdColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M81TotRitOrd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M81TotRitOrdColumn), Me.dt740_662.M81TotRitOrdColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M82TotImpVers() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M82TotImpVersColumn), Me.dt740_662.M82TotImpVersColumn.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M82TotImpVersColumn), value, Me.dt740_662.M82TotImpVersColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M82TotImpVers(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M82TotImpVersColumn), Me.dt740_662.M82TotImpVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M82TotImpCred() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M82TotImpCredColumn), Me.dt740_662.M82TotImpCredColumn.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M82TotImpCredColumn), value, Me.dt740_662.M82TotImpCredColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M82TotImpCred(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M82TotImpCredColumn), Me.dt740_662.M82TotImpCredColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M91Tot() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M91TotColumn), Me.dt740_662.M91TotColumn.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M91TotColumn), value, Me.dt740_662.M91TotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M91Tot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M91TotColumn), Me.dt740_662.M91TotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M91TotTfr() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M91TotTfrColumn), Me.dt740_662.M91TotTfrColumn.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M91TotTfrColumn), value, Me.dt740_662.M91TotTfrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M91TotTfr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M91TotTfrColumn), Me.dt740_662.M91TotTfrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Third key column. A change goes through the primary key check like the other two, and a
        ''' value longer than 3 characters is rejected by MaxLength once it reaches the column.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt740_662.Sys_NumArcColumn), Me.dt740_662.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.Sys_NumArcColumn), value, Me.dt740_662.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Integer property read through GetFieldInt. The setter lets a caller replace the number
        ''' the auto-increment column assigned, and since the column is outside the key, a duplicate
        ''' number is not rejected.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me.Item(Me.dt740_662.Sys_IdentityColumn), Me.dt740_662.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.Sys_IdentityColumn), value, Me.dt740_662.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Integer property over the column that forbids DBNull. Set it before adding a row built
        ''' with New_740_662Row, otherwise the add fails.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me.Item(Me.dt740_662.Sys_NumDicColumn), Me.dt740_662.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.Sys_NumDicColumn), value, Me.dt740_662.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Long pair for a column declared and added last, whose property appears after the Sys_
        ''' properties for the same reason.
        ''' </summary>
        Public Property M37c10() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M37c10Column), Me.dt740_662.M37c10Column.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M37c10Column), value, Me.dt740_662.M37c10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M37c10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M37c10Column), Me.dt740_662.M37c10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Last Long pair, over the column at ordinal 91.
        ''' </summary>
        Public Property M37c11() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M37c11Column), Me.dt740_662.M37c11Column.ColumnName, False)
            End Get
            Set
                Call Me.SetField(Me.Item(Me.dt740_662.M37c11Column), value, Me.dt740_662.M37c11Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M37c11(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt740_662.M37c11Column), Me.dt740_662.M37c11Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class
