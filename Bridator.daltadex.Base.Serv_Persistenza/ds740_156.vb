' Defines a typed DataSet that carries one table, 740_156, with seventy columns built in code,
' plus a typed table class and a typed row class for it. The DataSet constructor or the
' serialization constructor creates or rebuilds the table, and InitVars then caches the table and
' each of its columns in fields. The row properties read those cached columns on every access, so
' the fields must be bound before any row is used. A five-column unique constraint, declared as
' primary key, backs FindByKey and rejects duplicate rows. Every value a row property reads or
' writes passes through the base helpers GetFieldString, GetFieldInt or SetField.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.IO
Imports Bridator.Framework.Base.Serv_DefBase


''' <summary>
''' Typed container for the single 740_156 table. The dt740_156 field is the only direct handle to
''' that table. It must be refreshed by InitVars whenever the Tables collection is rebuilt, as
''' happens on deserialization and Clone. The Serializable attribute lets binary deserialization
''' reach the protected constructor taking SerializationInfo, and DebuggerStepThrough makes the
''' debugger step over the members of this class.
''' </summary>
<System.Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_156
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached reference to the table named 740_156 in Tables. InitClass sets it on normal
    ''' construction, and InitVars sets it after deserialization or cloning. It stays Nothing if a
    ''' deserialized schema had no such table, and the _740_156 property then returns Nothing.
    ''' </summary>
    Private dt740_156 As _740_156DataTable

    ''' <summary>
    ''' Normal construction. The base DataSet is created first, then InitClass adds a fresh table
    ''' with all seventy columns and the key constraint, so the instance is usable at once with no
    ''' further calls.
    ''' </summary>
    Public Sub New()
        ' The base constructor has to finish before InitClass touches DataSetName,
        ' EnforceConstraints and Tables, which all belong to the base DataSet.
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Binary deserialization calls this constructor. VB inserts an implicit call to the
    ''' parameterless base constructor, so base state exists before the schema is read. The schema
    ''' string is handled first and rebuilds the table structure, and only afterwards does
    ''' GetSerializationData load the data, which needs that structure. GetValue raises
    ''' SerializationException if the XmlSchema entry is absent, so the InitClass branch runs only
    ''' when the entry exists and holds Nothing.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        ' A Nothing value selects the fresh-build path in the Else branch. Any other string must
        ' be readable XSD text, or ReadXmlSchema throws and deserialization stops.
        If Not (strSchema Is Nothing) Then
            ' Scratch DataSet used only to parse the schema. The Merge below copies its structure
            ' into this instance, and it is then dropped.
            Dim ds As DataSet = New DataSet()
            ' ReadXmlSchema builds tables, columns and constraints from the XSD text but no rows.
            ' The StringReader wraps the in-memory string, so no file or network stream is
            ' involved.
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))

            ' The typed table is added before the Merge. Merge then finds an existing table with
            ' the matching name and adds the schema's columns to it instead of creating a plain
            ' DataTable. This order is what lets InitVars cast Tables("740_156") to the typed
            ' class.
            If Not (ds.Tables("740_156") Is Nothing) Then
                ' The constructor taking a DataTable copies only the name and builds no columns or
                ' constraint. Every column of this table therefore comes from the schema through
                ' the Merge below.
                Me.Tables.Add(New _740_156DataTable(ds.Tables("740_156")))
            End If

            ' Name and constraint mode are copied from the parsed scratch DataSet rather than set
            ' to the fixed values InitClass uses.
            MyBase.DataSetName = ds.DataSetName
            MyBase.EnforceConstraints = ds.EnforceConstraints
            ' With preserveChanges False and MissingSchemaAction.Add, Merge copies every table,
            ' column and constraint of the parsed schema into this instance and adds whatever is
            ' missing. Any schema table other than 740_156 arrives as a plain DataTable, not a
            ' typed one.
            MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Rebinds dt740_156 and every column field to the merged objects. Without this call
            ' the row properties would read Nothing columns.
            InitVars()
        Else
            ' Fallback when the stored schema is Nothing. The structure is built exactly as in the
            ' public constructor.
            InitClass()
        End If
        ' Runs on both branches, after the structure exists. The serialized rows are therefore
        ' loaded into the typed table, and NewRowFromBuilder creates each of them as a
        ' _740_156Row.
        MyBase.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Refreshes the cached table after the Tables collection has been rebuilt. Being Friend, it
    ''' can be called from anywhere in the assembly, not only from the Clone override and the
    ''' serialization constructor here.
    ''' </summary>
    Friend Sub InitVars()
        ' CType raises InvalidCastException if a table named 740_156 exists but is a plain
        ' DataTable. An absent table yields Nothing, and the guard below then skips column
        ' binding.
        dt740_156 = CType(MyBase.Tables("740_156"), _740_156DataTable)
        If Not (dt740_156 Is Nothing) Then
            ' The table binds its column fields by name. Any column the current schema lacks
            ' leaves its field Nothing, and no error is raised at this point.
            dt740_156.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the structure for a new instance: a fixed name, constraint enforcement on, and one
    ''' typed table whose constructor creates the seventy columns and the five-column key. A second
    ''' call on the same instance would add another table with the same name, and Tables.Add would
    ''' raise DuplicateNameException.
    ''' </summary>
    Private Sub InitClass()
        MyBase.DataSetName = "ds740_156"
        ' With EnforceConstraints True, the unique key and the non-null columns are checked on
        ' every Rows.Add and on every key change outside BeginEdit, rather than being deferred.
        MyBase.EnforceConstraints = True

        ' The Friend parameterless table constructor runs the table's own InitClass, so all
        ' columns and the key exist before the table joins the DataSet.
        dt740_156 = New _740_156DataTable
        MyBase.Tables.Add(dt740_156)
    End Sub

    ''' <summary>
    ''' Returning False stops design-time serialization from persisting the Tables collection, which
    ''' InitClass recreates in code.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same for Relations. InitClass adds none, so nothing relational is lost by skipping them.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table in Tables whose runtime type equals objtype exactly; a table of a
    ''' subclass of objtype does not match. With only the table built by InitClass,
    ''' GetType(_740_156DataTable) returns that table, and any other type returns Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim t As DataTable
        Dim ret As DataTableBase
        For Each t In Me.Tables
            ' Equals here is the shared Object.Equals, so two Type objects match only when they
            ' denote the same type. t.GetType() is never Nothing, so passing Nothing for objtype
            ' never matches and the method returns Nothing.
            If Equals(t.GetType(), objtype) Then
                ' Option Strict Off lets a DataTable be assigned to a DataTableBase variable
                ' through a runtime conversion. A matched table that does not derive from
                ' DataTableBase raises InvalidCastException here. For example, this happens when
                ' objtype is GetType(DataTable) and deserialization left a plain table in Tables.
                ret = t
                Return ret
            End If
        Next
        ' Reached when Tables is empty or when no table has exactly the type objtype.
        Return Nothing
    End Function

    ''' <summary>
    ''' Typed handle to the table. It is Nothing when deserialization found no 740_156 table in the
    ''' schema. A clone answers with its own table, never with this instance's table.
    ''' </summary>
    Public ReadOnly Property _740_156() As _740_156DataTable
        Get
            Return dt740_156
        End Get
    End Property

    ''' <summary>
    ''' Copies structure only, not rows. The base Clone creates a new instance of this same class,
    ''' which is why the cast to ds740_156 holds. InitVars then rebinds the clone's fields to the
    ''' clone's own tables, so the field cannot point at a table outside the clone.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim ds As ds740_156 = CType(MyBase.Clone(), ds740_156)
        ds.InitVars()
        Return ds
    End Function

    ''' <summary>
    ''' Typed table holding the seventy columns. Each column is kept both in Columns and in a
    ''' private field, and the two must refer to the same objects. InitClass ensures this on
    ''' construction, and InitVars restores it by name after deserialization or Clone. Its rows can
    ''' be enumerated through IEnumerable, and all of them are created as _740_156Row.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_156DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column objects, one per column. The row properties read these fields instead of
        ''' looking columns up by name, so a field that InitVars leaves Nothing breaks the matching
        ''' row property.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        ''' <summary>
        ''' Sixty annotation columns, Annota1 to Annota60. Each is a string of at most 60 characters
        ''' with no key role and no non-null rule.
        ''' </summary>
        Private dcAnnota1 As DataColumn
        Private dcAnnota2 As DataColumn
        Private dcAnnota3 As DataColumn
        Private dcAnnota4 As DataColumn
        Private dcAnnota5 As DataColumn
        Private dcAnnota6 As DataColumn
        Private dcAnnota7 As DataColumn
        Private dcAnnota8 As DataColumn
        Private dcAnnota9 As DataColumn
        Private dcAnnota10 As DataColumn
        Private dcAnnota11 As DataColumn
        Private dcAnnota12 As DataColumn
        Private dcAnnota13 As DataColumn
        Private dcAnnota14 As DataColumn
        Private dcAnnota15 As DataColumn
        Private dcAnnota16 As DataColumn
        Private dcAnnota17 As DataColumn
        Private dcAnnota18 As DataColumn
        Private dcAnnota19 As DataColumn
        Private dcAnnota20 As DataColumn
        Private dcAnnota21 As DataColumn
        Private dcAnnota22 As DataColumn
        Private dcAnnota23 As DataColumn
        Private dcAnnota24 As DataColumn
        Private dcAnnota25 As DataColumn
        Private dcAnnota26 As DataColumn
        Private dcAnnota27 As DataColumn
        Private dcAnnota28 As DataColumn
        Private dcAnnota29 As DataColumn
        Private dcAnnota30 As DataColumn
        Private dcAnnota31 As DataColumn
        Private dcAnnota32 As DataColumn
        Private dcAnnota33 As DataColumn
        Private dcAnnota34 As DataColumn
        Private dcAnnota35 As DataColumn
        Private dcAnnota36 As DataColumn
        Private dcAnnota37 As DataColumn
        Private dcAnnota38 As DataColumn
        Private dcAnnota39 As DataColumn
        Private dcAnnota40 As DataColumn
        Private dcAnnota41 As DataColumn
        Private dcAnnota42 As DataColumn
        Private dcAnnota43 As DataColumn
        Private dcAnnota44 As DataColumn
        Private dcAnnota45 As DataColumn
        Private dcAnnota46 As DataColumn
        Private dcAnnota47 As DataColumn
        Private dcAnnota48 As DataColumn
        Private dcAnnota49 As DataColumn
        Private dcAnnota50 As DataColumn
        Private dcAnnota51 As DataColumn
        Private dcAnnota52 As DataColumn
        Private dcAnnota53 As DataColumn
        Private dcAnnota54 As DataColumn
        Private dcAnnota55 As DataColumn
        Private dcAnnota56 As DataColumn
        Private dcAnnota57 As DataColumn
        Private dcAnnota58 As DataColumn
        Private dcAnnota59 As DataColumn
        Private dcAnnota60 As DataColumn
        ''' <summary>
        ''' Sys_NumArc and Sys_Identity are the last two parts of the five-column key. Sys_NumDic is
        ''' not part of the key but refuses DBNull.
        ''' </summary>
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Builds a standalone table with its columns and key, then sets fixed descriptive values
        ''' on the base class. The same five base values are repeated verbatim in the other
        ''' constructor, so changing one without the other makes tables differ depending on how they
        ''' were created.
        ''' </summary>
        Friend Sub New()
            ' The name passed to the base must be 740_156, because ds740_156 looks the table up by
            ' exactly that name in InitVars and in its serialization constructor.
            MyBase.New("740_156")
            InitClass()
            ' Fixed database name and year strings stored on the base class. They are literals, so
            ' a different value needs a change here and in the constructor that takes a DataTable.
            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            ' OrdineAggiornamento 0 and an empty Schema are set identically in both constructors.
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' The serialization constructor uses this overload to wrap a schema table, and only the
        ''' argument's name is copied. Columns, constraint and rows are not taken from the argument.
        ''' The column fields stay Nothing until ds740_156.InitVars calls InitVars after the Merge.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' A table whose name is not 740_156 produces a typed table that ds740_156 never finds,
            ' since it looks tables up by that name.
            MyBase.New(table.TableName)
            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Rebinds each column field by name. Columns(name) returns Nothing for a missing name
        ''' instead of throwing, so a schema lacking a column causes no error here. The failure
        ''' shows up later, in the row property for that column. Every lookup is independent, so the
        ''' order of the assignments has no effect.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            ' The sixty annotation fields are bound in numeric order. Each needs the exact column
            ' name AnnotaN as InitClass creates it.
            Me.dcAnnota1 = MyBase.Columns("Annota1")
            Me.dcAnnota2 = MyBase.Columns("Annota2")
            Me.dcAnnota3 = MyBase.Columns("Annota3")
            Me.dcAnnota4 = MyBase.Columns("Annota4")
            Me.dcAnnota5 = MyBase.Columns("Annota5")
            Me.dcAnnota6 = MyBase.Columns("Annota6")
            Me.dcAnnota7 = MyBase.Columns("Annota7")
            Me.dcAnnota8 = MyBase.Columns("Annota8")
            Me.dcAnnota9 = MyBase.Columns("Annota9")
            Me.dcAnnota10 = MyBase.Columns("Annota10")
            Me.dcAnnota11 = MyBase.Columns("Annota11")
            Me.dcAnnota12 = MyBase.Columns("Annota12")
            Me.dcAnnota13 = MyBase.Columns("Annota13")
            Me.dcAnnota14 = MyBase.Columns("Annota14")
            Me.dcAnnota15 = MyBase.Columns("Annota15")
            Me.dcAnnota16 = MyBase.Columns("Annota16")
            Me.dcAnnota17 = MyBase.Columns("Annota17")
            Me.dcAnnota18 = MyBase.Columns("Annota18")
            Me.dcAnnota19 = MyBase.Columns("Annota19")
            Me.dcAnnota20 = MyBase.Columns("Annota20")
            Me.dcAnnota21 = MyBase.Columns("Annota21")
            Me.dcAnnota22 = MyBase.Columns("Annota22")
            Me.dcAnnota23 = MyBase.Columns("Annota23")
            Me.dcAnnota24 = MyBase.Columns("Annota24")
            Me.dcAnnota25 = MyBase.Columns("Annota25")
            Me.dcAnnota26 = MyBase.Columns("Annota26")
            Me.dcAnnota27 = MyBase.Columns("Annota27")
            Me.dcAnnota28 = MyBase.Columns("Annota28")
            Me.dcAnnota29 = MyBase.Columns("Annota29")
            Me.dcAnnota30 = MyBase.Columns("Annota30")
            Me.dcAnnota31 = MyBase.Columns("Annota31")
            Me.dcAnnota32 = MyBase.Columns("Annota32")
            Me.dcAnnota33 = MyBase.Columns("Annota33")
            Me.dcAnnota34 = MyBase.Columns("Annota34")
            Me.dcAnnota35 = MyBase.Columns("Annota35")
            Me.dcAnnota36 = MyBase.Columns("Annota36")
            Me.dcAnnota37 = MyBase.Columns("Annota37")
            Me.dcAnnota38 = MyBase.Columns("Annota38")
            Me.dcAnnota39 = MyBase.Columns("Annota39")
            Me.dcAnnota40 = MyBase.Columns("Annota40")
            Me.dcAnnota41 = MyBase.Columns("Annota41")
            Me.dcAnnota42 = MyBase.Columns("Annota42")
            Me.dcAnnota43 = MyBase.Columns("Annota43")
            Me.dcAnnota44 = MyBase.Columns("Annota44")
            Me.dcAnnota45 = MyBase.Columns("Annota45")
            Me.dcAnnota46 = MyBase.Columns("Annota46")
            Me.dcAnnota47 = MyBase.Columns("Annota47")
            Me.dcAnnota48 = MyBase.Columns("Annota48")
            Me.dcAnnota49 = MyBase.Columns("Annota49")
            Me.dcAnnota50 = MyBase.Columns("Annota50")
            Me.dcAnnota51 = MyBase.Columns("Annota51")
            Me.dcAnnota52 = MyBase.Columns("Annota52")
            Me.dcAnnota53 = MyBase.Columns("Annota53")
            Me.dcAnnota54 = MyBase.Columns("Annota54")
            Me.dcAnnota55 = MyBase.Columns("Annota55")
            Me.dcAnnota56 = MyBase.Columns("Annota56")
            Me.dcAnnota57 = MyBase.Columns("Annota57")
            Me.dcAnnota58 = MyBase.Columns("Annota58")
            Me.dcAnnota59 = MyBase.Columns("Annota59")
            Me.dcAnnota60 = MyBase.Columns("Annota60")
            ' The three Sys_ columns are bound last, matching where InitClass places them. Because
            ' each lookup is by name, a schema that orders its columns differently still binds
            ' correctly.
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Creates the seventy columns in a fixed order and adds the key constraint last, after
        ''' every key column is already in Columns. In a table built here, FLAG has ordinal 0,
        ''' DatVar 1, OraVar 2, FlagEdit 3, ChiavePadreDic 4, ChiavePadreCustom 5 and ChiaveCustom
        ''' 6. Annota1 to Annota60 take ordinals 7 to 66, Sys_NumArc 67, Sys_Identity 68 and
        ''' Sys_NumDic 69.
        ''' </summary>
        Private Sub InitClass()
            ' Every string column uses MappingType.Element, so XML writes it as a child element.
            ' Each is also created with a Nothing expression, so its values are stored rather than
            ' computed. With MaxLength 1, assigning "AB" to FLAG raises ArgumentException.
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            ' DatVar holds at most 6 characters. A 7-character string such as "ABCDEFG" is
            ' rejected on assignment, while a 6-character one is stored as given.
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            ' OraVar allows 4 characters, so "ABCD" fits and "ABCDE" is rejected.
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            ' FlagEdit has the same single-character limit as FLAG.
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            ' First key column, at most 4 characters. The PK entry in ExtendedProperties is only a
            ' marker stored on the column and enforces nothing itself. The enforced key is the
            ' UniqueConstraint added at the end of this method.
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            ' Second key column, at most 3 characters, with the same PK marker.
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            ' Third key column, at most 3 characters. Only the three Chiave columns carry the PK
            ' marker, although Sys_NumArc and Sys_Identity are also part of the constraint.
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            ' Annota1 at ordinal 7 is the first of sixty string columns of up to 60 characters
            ' each. Annota n sits at ordinal n + 6, so for example Annota30 is at 36.
            Me.dcAnnota1 = New DataColumn("Annota1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota1.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota1)
            Me.dcAnnota2 = New DataColumn("Annota2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota2.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota2)
            Me.dcAnnota3 = New DataColumn("Annota3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota3.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota3)
            Me.dcAnnota4 = New DataColumn("Annota4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota4.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota4)
            Me.dcAnnota5 = New DataColumn("Annota5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota5.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota5)
            Me.dcAnnota6 = New DataColumn("Annota6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota6.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota6)
            Me.dcAnnota7 = New DataColumn("Annota7", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota7.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota7)
            Me.dcAnnota8 = New DataColumn("Annota8", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota8.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota8)
            Me.dcAnnota9 = New DataColumn("Annota9", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota9.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota9)
            ' Annota10 lands at ordinal 16, following the n + 6 rule.
            Me.dcAnnota10 = New DataColumn("Annota10", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota10.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota10)
            Me.dcAnnota11 = New DataColumn("Annota11", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota11.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota11)
            Me.dcAnnota12 = New DataColumn("Annota12", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota12.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota12)
            Me.dcAnnota13 = New DataColumn("Annota13", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota13.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota13)
            Me.dcAnnota14 = New DataColumn("Annota14", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota14.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota14)
            Me.dcAnnota15 = New DataColumn("Annota15", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota15.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota15)
            Me.dcAnnota16 = New DataColumn("Annota16", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota16.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota16)
            Me.dcAnnota17 = New DataColumn("Annota17", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota17.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota17)
            Me.dcAnnota18 = New DataColumn("Annota18", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota18.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota18)
            Me.dcAnnota19 = New DataColumn("Annota19", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota19.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota19)
            ' Annota20 lands at ordinal 26.
            Me.dcAnnota20 = New DataColumn("Annota20", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota20.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota20)
            Me.dcAnnota21 = New DataColumn("Annota21", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota21.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota21)
            Me.dcAnnota22 = New DataColumn("Annota22", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota22.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota22)
            Me.dcAnnota23 = New DataColumn("Annota23", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota23.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota23)
            Me.dcAnnota24 = New DataColumn("Annota24", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota24.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota24)
            Me.dcAnnota25 = New DataColumn("Annota25", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota25.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota25)
            Me.dcAnnota26 = New DataColumn("Annota26", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota26.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota26)
            Me.dcAnnota27 = New DataColumn("Annota27", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota27.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota27)
            Me.dcAnnota28 = New DataColumn("Annota28", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota28.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota28)
            Me.dcAnnota29 = New DataColumn("Annota29", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota29.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota29)
            ' Annota30 lands at ordinal 36, halfway through the annotation block.
            Me.dcAnnota30 = New DataColumn("Annota30", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota30.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota30)
            Me.dcAnnota31 = New DataColumn("Annota31", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota31.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota31)
            Me.dcAnnota32 = New DataColumn("Annota32", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota32.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota32)
            Me.dcAnnota33 = New DataColumn("Annota33", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota33.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota33)
            Me.dcAnnota34 = New DataColumn("Annota34", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota34.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota34)
            Me.dcAnnota35 = New DataColumn("Annota35", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota35.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota35)
            Me.dcAnnota36 = New DataColumn("Annota36", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota36.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota36)
            Me.dcAnnota37 = New DataColumn("Annota37", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota37.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota37)
            Me.dcAnnota38 = New DataColumn("Annota38", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota38.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota38)
            Me.dcAnnota39 = New DataColumn("Annota39", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota39.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota39)
            ' Annota40 lands at ordinal 46.
            Me.dcAnnota40 = New DataColumn("Annota40", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota40.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota40)
            Me.dcAnnota41 = New DataColumn("Annota41", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota41.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota41)
            Me.dcAnnota42 = New DataColumn("Annota42", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota42.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota42)
            Me.dcAnnota43 = New DataColumn("Annota43", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota43.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota43)
            Me.dcAnnota44 = New DataColumn("Annota44", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota44.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota44)
            Me.dcAnnota45 = New DataColumn("Annota45", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota45.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota45)
            Me.dcAnnota46 = New DataColumn("Annota46", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota46.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota46)
            Me.dcAnnota47 = New DataColumn("Annota47", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota47.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota47)
            Me.dcAnnota48 = New DataColumn("Annota48", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota48.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota48)
            Me.dcAnnota49 = New DataColumn("Annota49", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota49.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota49)
            ' Annota50 lands at ordinal 56.
            Me.dcAnnota50 = New DataColumn("Annota50", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota50.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota50)
            Me.dcAnnota51 = New DataColumn("Annota51", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota51.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota51)
            Me.dcAnnota52 = New DataColumn("Annota52", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota52.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota52)
            Me.dcAnnota53 = New DataColumn("Annota53", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota53.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota53)
            Me.dcAnnota54 = New DataColumn("Annota54", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota54.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota54)
            Me.dcAnnota55 = New DataColumn("Annota55", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota55.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota55)
            Me.dcAnnota56 = New DataColumn("Annota56", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota56.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota56)
            Me.dcAnnota57 = New DataColumn("Annota57", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota57.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota57)
            Me.dcAnnota58 = New DataColumn("Annota58", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota58.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota58)
            Me.dcAnnota59 = New DataColumn("Annota59", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota59.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota59)
            ' Annota60 at ordinal 66 is the last annotation column, and the three Sys_ columns
            ' follow it.
            Me.dcAnnota60 = New DataColumn("Annota60", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnnota60.MaxLength = 60
            MyBase.Columns.Add(Me.dcAnnota60)
            ' Sys_NumArc is a string of up to 3 characters and the fourth key part. Once the
            ' constraint makes it part of the primary key, it refuses DBNull like the other key
            ' columns.
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            ' Sys_Identity is the only auto-incremented column, so a table built here numbers new
            ' rows 1, 2, 3 and so on with step 1. As the last key part it normally keeps each key
            ' unique even when the four string parts repeat.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            ' Sys_NumDic has no default value and refuses DBNull. A row added without a value here
            ' fails in Rows.Add with NoNullAllowedException.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' Because isPrimaryKey is True, these five columns become the table's PrimaryKey in
            ' this order, which is what Rows.Find in FindByKey relies on. The key columns also
            ' become non-null. Rows with keys ("A","B","C","D",1) and ("A","B","C","D",2) can
            ' coexist, but a second row with the same strings and Sys_Identity 1 is rejected.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_156", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
        End Sub

        ''' <summary>
        ''' Each column accessor returns its cached field rather than doing a lookup, so it gives
        ''' Nothing for a column that InitVars could not find. The row properties go through these
        ''' accessors on every read and write.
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

        ''' <summary>
        ''' Sixty accessors of this same form follow, one for each annotation column.
        ''' </summary>
        Public ReadOnly Property Annota1Column() As DataColumn
            Get
                Return Me.dcAnnota1
            End Get
        End Property

        Public ReadOnly Property Annota2Column() As DataColumn
            Get
                Return Me.dcAnnota2
            End Get
        End Property

        Public ReadOnly Property Annota3Column() As DataColumn
            Get
                Return Me.dcAnnota3
            End Get
        End Property

        Public ReadOnly Property Annota4Column() As DataColumn
            Get
                Return Me.dcAnnota4
            End Get
        End Property

        Public ReadOnly Property Annota5Column() As DataColumn
            Get
                Return Me.dcAnnota5
            End Get
        End Property

        Public ReadOnly Property Annota6Column() As DataColumn
            Get
                Return Me.dcAnnota6
            End Get
        End Property

        Public ReadOnly Property Annota7Column() As DataColumn
            Get
                Return Me.dcAnnota7
            End Get
        End Property

        Public ReadOnly Property Annota8Column() As DataColumn
            Get
                Return Me.dcAnnota8
            End Get
        End Property

        Public ReadOnly Property Annota9Column() As DataColumn
            Get
                Return Me.dcAnnota9
            End Get
        End Property

        Public ReadOnly Property Annota10Column() As DataColumn
            Get
                Return Me.dcAnnota10
            End Get
        End Property

        Public ReadOnly Property Annota11Column() As DataColumn
            Get
                Return Me.dcAnnota11
            End Get
        End Property

        Public ReadOnly Property Annota12Column() As DataColumn
            Get
                Return Me.dcAnnota12
            End Get
        End Property

        Public ReadOnly Property Annota13Column() As DataColumn
            Get
                Return Me.dcAnnota13
            End Get
        End Property

        Public ReadOnly Property Annota14Column() As DataColumn
            Get
                Return Me.dcAnnota14
            End Get
        End Property

        Public ReadOnly Property Annota15Column() As DataColumn
            Get
                Return Me.dcAnnota15
            End Get
        End Property

        Public ReadOnly Property Annota16Column() As DataColumn
            Get
                Return Me.dcAnnota16
            End Get
        End Property

        Public ReadOnly Property Annota17Column() As DataColumn
            Get
                Return Me.dcAnnota17
            End Get
        End Property

        Public ReadOnly Property Annota18Column() As DataColumn
            Get
                Return Me.dcAnnota18
            End Get
        End Property

        Public ReadOnly Property Annota19Column() As DataColumn
            Get
                Return Me.dcAnnota19
            End Get
        End Property

        Public ReadOnly Property Annota20Column() As DataColumn
            Get
                Return Me.dcAnnota20
            End Get
        End Property

        Public ReadOnly Property Annota21Column() As DataColumn
            Get
                Return Me.dcAnnota21
            End Get
        End Property

        Public ReadOnly Property Annota22Column() As DataColumn
            Get
                Return Me.dcAnnota22
            End Get
        End Property

        Public ReadOnly Property Annota23Column() As DataColumn
            Get
                Return Me.dcAnnota23
            End Get
        End Property

        Public ReadOnly Property Annota24Column() As DataColumn
            Get
                Return Me.dcAnnota24
            End Get
        End Property

        Public ReadOnly Property Annota25Column() As DataColumn
            Get
                Return Me.dcAnnota25
            End Get
        End Property

        Public ReadOnly Property Annota26Column() As DataColumn
            Get
                Return Me.dcAnnota26
            End Get
        End Property

        Public ReadOnly Property Annota27Column() As DataColumn
            Get
                Return Me.dcAnnota27
            End Get
        End Property

        Public ReadOnly Property Annota28Column() As DataColumn
            Get
                Return Me.dcAnnota28
            End Get
        End Property

        Public ReadOnly Property Annota29Column() As DataColumn
            Get
                Return Me.dcAnnota29
            End Get
        End Property

        Public ReadOnly Property Annota30Column() As DataColumn
            Get
                Return Me.dcAnnota30
            End Get
        End Property

        Public ReadOnly Property Annota31Column() As DataColumn
            Get
                Return Me.dcAnnota31
            End Get
        End Property

        Public ReadOnly Property Annota32Column() As DataColumn
            Get
                Return Me.dcAnnota32
            End Get
        End Property

        Public ReadOnly Property Annota33Column() As DataColumn
            Get
                Return Me.dcAnnota33
            End Get
        End Property

        Public ReadOnly Property Annota34Column() As DataColumn
            Get
                Return Me.dcAnnota34
            End Get
        End Property

        Public ReadOnly Property Annota35Column() As DataColumn
            Get
                Return Me.dcAnnota35
            End Get
        End Property

        Public ReadOnly Property Annota36Column() As DataColumn
            Get
                Return Me.dcAnnota36
            End Get
        End Property

        Public ReadOnly Property Annota37Column() As DataColumn
            Get
                Return Me.dcAnnota37
            End Get
        End Property

        Public ReadOnly Property Annota38Column() As DataColumn
            Get
                Return Me.dcAnnota38
            End Get
        End Property

        Public ReadOnly Property Annota39Column() As DataColumn
            Get
                Return Me.dcAnnota39
            End Get
        End Property

        Public ReadOnly Property Annota40Column() As DataColumn
            Get
                Return Me.dcAnnota40
            End Get
        End Property

        Public ReadOnly Property Annota41Column() As DataColumn
            Get
                Return Me.dcAnnota41
            End Get
        End Property

        Public ReadOnly Property Annota42Column() As DataColumn
            Get
                Return Me.dcAnnota42
            End Get
        End Property

        Public ReadOnly Property Annota43Column() As DataColumn
            Get
                Return Me.dcAnnota43
            End Get
        End Property

        Public ReadOnly Property Annota44Column() As DataColumn
            Get
                Return Me.dcAnnota44
            End Get
        End Property

        Public ReadOnly Property Annota45Column() As DataColumn
            Get
                Return Me.dcAnnota45
            End Get
        End Property

        Public ReadOnly Property Annota46Column() As DataColumn
            Get
                Return Me.dcAnnota46
            End Get
        End Property

        Public ReadOnly Property Annota47Column() As DataColumn
            Get
                Return Me.dcAnnota47
            End Get
        End Property

        Public ReadOnly Property Annota48Column() As DataColumn
            Get
                Return Me.dcAnnota48
            End Get
        End Property

        Public ReadOnly Property Annota49Column() As DataColumn
            Get
                Return Me.dcAnnota49
            End Get
        End Property

        Public ReadOnly Property Annota50Column() As DataColumn
            Get
                Return Me.dcAnnota50
            End Get
        End Property

        Public ReadOnly Property Annota51Column() As DataColumn
            Get
                Return Me.dcAnnota51
            End Get
        End Property

        Public ReadOnly Property Annota52Column() As DataColumn
            Get
                Return Me.dcAnnota52
            End Get
        End Property

        Public ReadOnly Property Annota53Column() As DataColumn
            Get
                Return Me.dcAnnota53
            End Get
        End Property

        Public ReadOnly Property Annota54Column() As DataColumn
            Get
                Return Me.dcAnnota54
            End Get
        End Property

        Public ReadOnly Property Annota55Column() As DataColumn
            Get
                Return Me.dcAnnota55
            End Get
        End Property

        Public ReadOnly Property Annota56Column() As DataColumn
            Get
                Return Me.dcAnnota56
            End Get
        End Property

        Public ReadOnly Property Annota57Column() As DataColumn
            Get
                Return Me.dcAnnota57
            End Get
        End Property

        Public ReadOnly Property Annota58Column() As DataColumn
            Get
                Return Me.dcAnnota58
            End Get
        End Property

        Public ReadOnly Property Annota59Column() As DataColumn
            Get
                Return Me.dcAnnota59
            End Get
        End Property

        Public ReadOnly Property Annota60Column() As DataColumn
            Get
                Return Me.dcAnnota60
            End Get
        End Property

        ''' <summary>
        ''' Accessor for the fourth key column. Like the others, it returns whatever InitVars last
        ''' bound.
        ''' </summary>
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
        ''' Counts every row in Rows, including rows marked Deleted that have not been accepted yet.
        ''' Item(index) returns those rows too, and reading a property of such a row fails.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index runs from 0 to Count - 1; any other index raises IndexOutOfRangeException from
        ''' the Rows collection. The cast holds because NewRowFromBuilder creates every row as a
        ''' _740_156Row.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_156Row
            Get
                Return CType(MyBase.Rows(index), _740_156Row)
            End Get
        End Property

        ''' <summary>
        ''' Copies structure only, not rows. The base Clone creates a new instance of this class,
        ''' which is why the cast holds. InitVars then points the clone's column fields at the
        ''' columns in the clone's own collection.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim dt As _740_156DataTable = CType(MyBase.Clone(), _740_156DataTable)
            dt.InitVars()
            Return dt
        End Function

        ''' <summary>
        ''' Creates a detached row with this table's columns. The row is not in Rows until it is
        ''' passed to Add_740_156Row, and until then the key and non-null checks are not applied to
        ''' it.
        ''' </summary>
        Public Function New_740_156Row() As _740_156Row
            Return CType(MyBase.NewRow(), _740_156Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely, so it does not stay behind as
        ''' a Deleted row and later change processing does not see it as a deletion. Passing a row
        ''' that is not in this table raises an exception.
        ''' </summary>
        Public Sub Remove_740_156Row(ByVal row As _740_156Row)
            MyBase.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' MaxLength is already checked when a value is assigned, while Rows.Add checks the
        ''' non-null columns and the five-part key. A duplicate key raises ConstraintException and
        ''' the row is not added. A row that already belongs to a table cannot be added again.
        ''' </summary>
        Public Sub Add_740_156Row(ByVal row As _740_156Row)
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Walks the rows in Rows, including Deleted ones, and yields each row as an Object whose
        ''' runtime type is _740_156Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' The base table calls this whenever it creates a row, for example through NewRow, loading
        ''' or merging. Every row in this table is therefore a _740_156Row, which keeps the casts in
        ''' Item and FindByKey valid.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_156Row(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row type to use when it builds row arrays, such as the
        ''' results of Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_156Row)
        End Function

        ''' <summary>
        ''' The five values must be given in constraint order: ChiavePadreDic, ChiavePadreCustom,
        ''' ChiaveCustom, Sys_NumArc, Sys_Identity. The method returns Nothing when no row matches.
        ''' If the table has no primary key, for example after a schema without the constraint,
        ''' Rows.Find raises MissingPrimaryKeyException. FindByKey("A","B","C","D",2) returns the
        ''' row with those four strings and Sys_Identity 2.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_156Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_156Row)
        End Function
    End Class

    ''' <summary>
    ''' Typed row whose properties map one to one onto the seventy columns. Each property reaches
    ''' its column through the table's cached accessors and hands the cell to the base helpers. A
    ''' row is therefore only usable once its table's InitVars or InitClass has bound every column.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_156Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        ''' <summary>
        ''' Owning table, cast once at construction. A row never changes table, so this reference
        ''' stays valid for the row's whole life.
        ''' </summary>
        Private dt740_156 As _740_156DataTable

        ''' <summary>
        ''' Only the table creates rows, through NewRowFromBuilder, which supplies the builder.
        ''' Friend access keeps code outside the assembly from constructing a row directly.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The base constructor sets Table from the builder, so it is available here. The cast
            ' holds because the builder always comes from a _740_156DataTable.
            dt740_156 = CType(MyBase.Table, _740_156DataTable)
        End Sub

        ''' <summary>
        ''' All text properties follow this pattern. The getter reads the cell, passes it to
        ''' GetFieldString, writes Tmp_Ris back only if it no longer matches the cell and returns the
        ''' helper's string. The setter reads the cell, lets SetField work on it with the new value
        ''' and writes the result back. A plain read therefore leaves the row unchanged, but it still
        ''' fails on a Deleted row or when the cached column is Nothing.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.FLAGColumn
                ' A cell that has never been written holds DBNull.Value, so DBNull.Value is what
                ' reaches GetFieldString for a fresh row.
                Tmp_Ris = Me.Item(Tmp_dc)
                ' The helper receives both the cell value and the column name. The name is taken
                ' from the cached column, so it matches the table even when InitVars bound that
                ' column from a deserialized schema.
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.FLAGColumn.ColumnName)
                ' Write-back of Tmp_Ris after the helper, only when it differs from the cell. A
                ' changed Tmp_Ris becomes the cell's value and passes the column's MaxLength check.
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.FLAGColumn
                ' The current cell value is read first and passed to SetField along with the new
                ' value, so SetField works from what the row already holds.
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.FLAGColumn.ColumnName)
                ' This write always runs, even when the result equals the old value. Column change
                ' events fire, and an Unchanged row becomes Modified.
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        ''' <summary>
        ''' String of at most 6 characters. The length check applies to the value SetField leaves in
        ''' Tmp_Ris, not to the caller's string, so the column rejects any longer result.
        ''' </summary>
        Public Property DatVar() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.DatVarColumn
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.DatVarColumn.ColumnName)
                ' When this write-back runs, it raises the column change events and turns an
                ' Unchanged row into Modified. A plain read can therefore mark a row as edited.
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.DatVarColumn
                Tmp_Ris = Me.Item(Tmp_dc)
                ' Of String selects the string form of SetField. A Nothing Value is passed on as
                ' it is, and what it becomes is up to SetField.
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.DatVarColumn.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        ''' <summary>
        ''' String of at most 4 characters, so "ABCD" is stored and "ABCDE" is rejected by the
        ''' column when written back.
        ''' </summary>
        Public Property OraVar() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.OraVarColumn
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.OraVarColumn.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.OraVarColumn
                ' Reading the cell before SetField fails on a Deleted row. The setter therefore
                ' cannot be used after Delete unless RejectChanges restores the row first.
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.OraVarColumn.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        ''' <summary>
        ''' Single-character string like FLAG. The value left after SetField must be at most 1
        ''' character long.
        ''' </summary>
        Public Property FlagEdit() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.FlagEditColumn
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.FlagEditColumn.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.FlagEditColumn
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.FlagEditColumn.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        ''' <summary>
        ''' First of the five key parts, up to 4 characters. For a row already in the table, the
        ''' write-back is checked against the unique constraint at once, unless the row is inside
        ''' BeginEdit, where the check waits for EndEdit. Changing it to match another row on all
        ''' five parts raises ConstraintException.
        ''' </summary>
        Public Property ChiavePadreDic() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.ChiavePadreDicColumn
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.ChiavePadreDicColumn.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.ChiavePadreDicColumn
                Tmp_Ris = Me.Item(Tmp_dc)
                ' If SetField leaves DBNull in Tmp_Ris, the write-back fails on an attached row,
                ' because key columns refuse DBNull.
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.ChiavePadreDicColumn.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        ''' <summary>
        ''' Second key part, up to 3 characters. When the row is in the table, it gets the same
        ''' immediate uniqueness check as ChiavePadreDic.
        ''' </summary>
        Public Property ChiavePadreCustom() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.ChiavePadreCustomColumn
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.ChiavePadreCustomColumn.ColumnName)
                ' A write-back on a key column goes through the same constraint check as a setter.
                ' If the helper changed the value, this read could raise ConstraintException.
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.ChiavePadreCustomColumn
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.ChiavePadreCustomColumn.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        ''' <summary>
        ''' Third key part, up to 3 characters, and the last of the three columns carrying the PK
        ''' marker. A detached row from New_740_156Row can hold any value here, and duplicates are
        ''' detected only when the row is added.
        ''' </summary>
        Public Property ChiaveCustom() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.ChiaveCustomColumn
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.ChiaveCustomColumn.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.ChiaveCustomColumn
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.ChiaveCustomColumn.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        ''' <summary>
        ''' First of sixty annotation properties that differ only in their column. Each is a string
        ''' of up to 60 characters, with no key role, that may hold DBNull. None of these writes is
        ''' ever checked against the key.
        ''' </summary>
        Public Property Annota1() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota1Column
                Tmp_Ris = Me.Item(Tmp_dc)
                ' Annota1Column is read twice per call, once into Tmp_dc and once for its name.
                ' Both reads return the same cached field.
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota1Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota1Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota1Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        ''' <summary>
        ''' Column at ordinal 8 in a table built by InitClass. A 60-character string is accepted,
        ''' and a 61-character one is rejected on write-back.
        ''' </summary>
        Public Property Annota2() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota2Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota2Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota2Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota2Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota3() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota3Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota3Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota3Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota3Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota4() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota4Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota4Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota4Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota4Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        ''' <summary>
        ''' Column at ordinal 11. Assigning several annotation properties in a row performs one
        ''' write, with its own events, per property. Inside BeginEdit those writes are held as a
        ''' proposed version until EndEdit.
        ''' </summary>
        Public Property Annota5() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota5Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota5Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota5Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota5Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota6() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota6Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota6Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota6Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota6Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota7() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota7Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota7Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota7Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota7Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota8() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota8Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota8Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota8Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota8Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota9() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota9Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota9Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota9Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota9Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        ''' <summary>
        ''' Column at ordinal 16. The getter returns the helper's String result, not the raw cell
        ''' object, so a caller of this property never receives a DBNull object.
        ''' </summary>
        Public Property Annota10() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota10Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota10Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota10Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota10Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota11() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota11Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota11Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota11Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota11Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota12() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota12Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota12Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota12Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota12Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota13() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota13Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota13Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota13Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota13Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota14() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota14Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota14Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota14Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota14Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        ''' <summary>
        ''' Column at ordinal 21. These properties read only the default row version. The Original
        ''' value of a Deleted row can be reached only through Item with DataRowVersion.Original.
        ''' </summary>
        Public Property Annota15() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota15Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota15Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota15Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota15Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota16() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota16Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota16Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota16Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota16Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota17() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota17Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota17Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota17Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota17Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota18() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota18Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota18Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota18Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota18Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota19() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota19Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota19Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota19Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota19Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        ''' <summary>
        ''' Column at ordinal 26. Object.Equals compares strings by content, so a helper that
        ''' returns an equal but separate string object leaves the cell untouched.
        ''' </summary>
        Public Property Annota20() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota20Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota20Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota20Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota20Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota21() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota21Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota21Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota21Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota21Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota22() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota22Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota22Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota22Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota22Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota23() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota23Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota23Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota23Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota23Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota24() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota24Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota24Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota24Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota24Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota25() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota25Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota25Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota25Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota25Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota26() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota26Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota26Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota26Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota26Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota27() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota27Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota27Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota27Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota27Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota28() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota28Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota28Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota28Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota28Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota29() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota29Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota29Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota29Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota29Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        ''' <summary>
        ''' Column at ordinal 36, the middle of the annotation block.
        ''' </summary>
        Public Property Annota30() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota30Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota30Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota30Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota30Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota31() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota31Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota31Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota31Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota31Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota32() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota32Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota32Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota32Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota32Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota33() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota33Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota33Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota33Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota33Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota34() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota34Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota34Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota34Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota34Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota35() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota35Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota35Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota35Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota35Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota36() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota36Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota36Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota36Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota36Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota37() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota37Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota37Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota37Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota37Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota38() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota38Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota38Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota38Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota38Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota39() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota39Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota39Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota39Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota39Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        ''' <summary>
        ''' Column at ordinal 46, using the same 60-character limit and helpers as the other
        ''' annotations.
        ''' </summary>
        Public Property Annota40() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota40Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota40Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota40Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota40Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota41() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota41Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota41Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota41Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota41Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota42() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota42Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota42Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota42Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota42Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota43() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota43Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota43Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota43Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota43Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota44() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota44Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota44Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota44Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota44Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota45() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota45Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota45Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota45Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota45Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota46() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota46Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota46Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota46Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota46Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota47() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota47Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota47Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota47Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota47Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota48() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota48Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota48Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota48Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota48Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota49() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota49Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota49Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota49Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota49Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        ''' <summary>
        ''' Column at ordinal 56. Like every annotation property, it fails on a row whose table
        ''' bound no Annota50 column.
        ''' </summary>
        Public Property Annota50() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota50Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota50Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota50Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota50Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota51() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota51Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota51Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota51Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota51Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota52() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota52Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota52Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota52Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota52Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota53() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota53Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota53Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota53Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota53Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota54() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota54Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota54Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota54Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota54Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota55() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota55Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota55Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota55Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota55Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota56() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota56Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota56Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota56Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota56Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota57() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota57Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota57Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota57Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota57Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        Public Property Annota58() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota58Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota58Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota58Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota58Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        ''' <summary>
        ''' Column at ordinal 65, the last annotation before Annota60.
        ''' </summary>
        Public Property Annota59() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota59Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota59Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota59Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota59Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        ''' <summary>
        ''' Last annotation property. It has the same 60-character limit and the same conditional
        ''' write-back on read as Annota1.
        ''' </summary>
        Public Property Annota60() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota60Column
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Annota60Column.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Annota60Column
                Tmp_Ris = Me.Item(Tmp_dc)
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Annota60Column.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        ''' <summary>
        ''' Fourth key part, a string of up to 3 characters. It has no PK marker, but the constraint
        ''' still includes it, so changing it on an attached row is checked for key uniqueness at
        ''' once.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_str As String
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Sys_NumArcColumn
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_str = MyBase.GetFieldString(Of Object)(Tmp_Ris, dt740_156.Sys_NumArcColumn.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_str
            End Get
            Set(ByVal Value As String)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Sys_NumArcColumn
                Tmp_Ris = Me.Item(Tmp_dc)
                ' SetField receives the string form here, as for the Chiave columns, so all four
                ' string key parts follow the same write path.
                MyBase.SetField(Of String)(Tmp_Ris, Value, dt740_156.Sys_NumArcColumn.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        ''' <summary>
        ''' Integer auto-increment key part. The getter passes the cell to GetFieldInt instead of
        ''' GetFieldString. Object.Equals compares boxed integers by value, so an unchanged number
        ''' is never written back.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_int As Integer
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Sys_IdentityColumn
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_int = MyBase.GetFieldInt(Of Object)(Tmp_Ris, dt740_156.Sys_IdentityColumn.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_int
            End Get
            Set(ByVal Value As Integer)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Sys_IdentityColumn
                Tmp_Ris = Me.Item(Tmp_dc)
                ' Setting this explicitly replaces the generated number. On an attached row, a
                ' value equal to another row's Sys_Identity with the same four string parts raises
                ' ConstraintException.
                MyBase.SetField(Of Integer)(Tmp_Ris, Value, dt740_156.Sys_IdentityColumn.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property

        ''' <summary>
        ''' Integer column outside the key that refuses DBNull, so it must be set before
        ''' Add_740_156Row. On a detached row where it was never set, the getter passes DBNull.Value
        ''' to GetFieldInt, and the result then depends on that helper.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Dim Tmp_dc As DataColumn
                Dim Tmp_int As Integer
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Sys_NumDicColumn
                Tmp_Ris = Me.Item(Tmp_dc)
                Tmp_int = MyBase.GetFieldInt(Of Object)(Tmp_Ris, dt740_156.Sys_NumDicColumn.ColumnName)
                If Not Object.Equals(Me.Item(Tmp_dc), Tmp_Ris) Then Me.Item(Tmp_dc) = Tmp_Ris
                Return Tmp_int
            End Get
            Set(ByVal Value As Integer)
                Dim Tmp_dc As DataColumn
                Dim Tmp_Ris As Object
                Tmp_dc = dt740_156.Sys_NumDicColumn
                Tmp_Ris = Me.Item(Tmp_dc)
                ' Of Integer selects the integer form of SetField. The value written back must
                ' convert to Int32, or the column rejects it with an exception.
                MyBase.SetField(Of Integer)(Tmp_Ris, Value, dt740_156.Sys_NumDicColumn.ColumnName)
                Me.Item(Tmp_dc) = Tmp_Ris
            End Set
        End Property
    End Class

End Class
