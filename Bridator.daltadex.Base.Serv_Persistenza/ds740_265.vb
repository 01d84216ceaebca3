' Defines a typed DataSet holding one table, "740_265", whose nested table class builds sixteen
' columns with a six-column primary key, and whose nested row class exposes each column as a typed
' property. The table's InitClass creates the columns once and caches them in fields so that the
' row properties can reach them. When a table is built any other way, as in deserialization or
' cloning, InitVars re-reads those fields by name. The dataset's own field pointing at the table
' is refreshed the same way, so InitVars must run after any step that swaps in a new table object.
' Row getters and setters hand the cell's current content and the column name to the base row's
' GetField* and SetField helpers.
Imports Microsoft.VisualBasic
Imports System
Imports System.Collections

Imports System.ComponentModel
Imports System.Data
Imports System.Data.SqlTypes
Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' DebuggerStepThrough makes the debugger step over this class's members. Serializable, together
''' with DataSet's own serialization support, lets a formatter rebuild the dataset through the
''' protected constructor below.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_265
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached reference to the typed table. It stays Nothing if no table named "740_265" exists at
    ''' the time InitVars runs.
    ''' </summary>
    Private dt740_265 As _740_265DataTable

    ''' <summary>
    ''' Builds an empty dataset whose typed table and columns already exist.
    ''' </summary>
    Public Sub New()
        MyBase.New
        InitClass
    End Sub

    ''' <summary>
    ''' Rebuilds the dataset from serialized state. When a schema string is present, the typed table
    ''' is created empty, receives its columns by merging that schema, and only then are the fields
    ''' bound. Without a schema, the normal InitClass layout is used. In both branches
    ''' GetSerializationData runs last, so the rows arrive in a table whose columns already exist.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' CStr keeps Nothing as Nothing, so a null schema value takes the Else branch.
        Dim strSchema as string = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If Not strSchema Is Nothing Then
            ' A throwaway dataset parses the schema so that its table name and settings can be
            ' copied onto this one.
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(new System.IO.StringReader(strSchema)))
            If  ds.Tables("740_265") IsNot Nothing Then
                ' The DataTable-taking table constructor creates no columns. The Merge below
                ' supplies them, which is why InitVars has to wait until after it.
                Me.Tables.Add(New _740_265DataTable(ds.Tables("740_265")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge matches tables by name, and MissingSchemaAction.Add adds every schema column
            ' the typed table lacks, which at this point is all of them.
            Me.Merge(ds, False, MissingSchemaAction.Add)
            ' Binds the dataset field and the table's column fields now that the columns exist.
            InitVars
        Else
            InitClass
        End If
        ' Reads the serialized rows from info into the tables built above.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Looks the table up by name and asks it to rebind its column fields. This is needed after
    ''' deserialization or Clone, where the table object was not made by InitClass. A missing table
    ''' leaves the field Nothing and skips the table step.
    ''' </summary>
    Friend Sub InitVars()
        dt740_265 = CType(Tables("740_265"),_740_265DataTable)
        If Not dt740_265 is nothing Then dt740_265.InitVars()
    End Sub

    ''' <summary>
    ''' Shared by the public constructor and the schema-less deserialization path. With
    ''' EnforceConstraints set to True, the table's primary key constraint applies from the start.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds740_265"
        EnforceConstraints = true
        dt740_265 = New _740_265DataTable()
        Tables.Add(dt740_265)
    End Sub

    ''' <summary>
    ''' Returning False tells the component model not to persist the Tables property.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean

        Return False

    End Function

    ''' <summary>
    ''' Same rule as for Tables: the Relations property is not persisted, and this dataset defines
    ''' no relations itself.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean

        Return False

    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly, so a subclass of objtype
    ''' does not match. It returns Nothing when no table matches. The CType throws if the matched
    ''' table does not derive from DataTableBase. Example:
    ''' GetTabellaByType(GetType(_740_265DataTable)) returns the table also exposed by _740_265.
    ''' </summary>
    public Function GetTabellaByType(ByVal objtype as System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        For Each Tabella As System.Data.DataTable In Me.Tables
            If Object.Equals(Tabella.GetType, objtype) Then
                Return CType(Tabella, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _740_265() As _740_265DataTable
        Get
            Return dt740_265
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema without rows into a new ds740_265. InitVars then rebinds
    ''' the cached field to the table the clone actually holds.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_265 = CType(MyBase.Clone, ds740_265)
        cln.InitVars
        Return cln
    End Function


    ''' <summary>
    ''' Typed table: the column set, the six-column primary key, the row factory and key lookup.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_265DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Cached column objects read by the column properties and, through them, by every row
        ''' property. Each stays Nothing until InitClass or InitVars assigns it.
        ''' </summary>
        Private dcFLAG as DataColumn
        Private dcDatVar as DataColumn
        Private dcOraVar as DataColumn
        Private dcFlagEdit as DataColumn
        Private dcChiavePadreDic as DataColumn
        Private dcChiavePadreCustom as DataColumn
        Private dcChiavePadreMov as DataColumn
        Private dcChiaveCustom as DataColumn
        Private dcChiaveMov as DataColumn
        Private dcLD462_Codice as DataColumn
        Private dcLD463_Ammontare as DataColumn
        Private dcLD464_Codice as DataColumn
        Private dcLD465_Ammontare as DataColumn
        Private dcSys_NumArc as DataColumn
        Private dcSys_Identity as DataColumn
        Private dcSys_NumDic as DataColumn


        ''' <summary>
        ''' Full construction: creates the columns and key, then sets the base-class settings.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_265")
            InitClass()
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Takes only the name from table and creates no columns. The caller must add the columns
        ''' (the dataset's deserializing constructor does so by Merge) and then call InitVars before
        ''' any row property is used. The base settings are the same as in the other constructor, so
        ''' a table built either way carries the same values.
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
        ''' Each lookup is by column name. A column the table lacks leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiavePadreMov = MyBase.Columns("ChiavePadreMov")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcChiaveMov = MyBase.Columns("ChiaveMov")
            dcLD462_Codice = MyBase.Columns("LD462_Codice")
            dcLD463_Ammontare = MyBase.Columns("LD463_Ammontare")
            dcLD464_Codice = MyBase.Columns("LD464_Codice")
            dcLD465_Ammontare = MyBase.Columns("LD465_Ammontare")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' String columns get a MaxLength, so a longer string is rejected when assigned. For
        ''' example, FLAG allows one character, so setting "AB" throws. Five key columns carry a
        ''' "PK" extended property. Sys_NumArc belongs to the key below but has no such tag.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            dcChiavePadreDic.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(dcChiavePadreCustom)
            dcChiavePadreMov = New DataColumn("ChiavePadreMov", GetType(System.String), Nothing, MappingType.Element)
            dcChiavePadreMov.MaxLength = 6
            dcChiavePadreMov.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(dcChiavePadreMov)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(dcChiaveCustom)
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(dcChiaveMov)
            ' The two code columns are Int16 and the two amount columns are Decimal, which is why
            ' their row properties use GetFieldShort and GetFieldDec.
            dcLD462_Codice = New DataColumn("LD462_Codice", GetType(System.Int16), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcLD462_Codice)
            dcLD463_Ammontare = New DataColumn("LD463_Ammontare", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcLD463_Ammontare)
            dcLD464_Codice = New DataColumn("LD464_Codice", GetType(System.Int16), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcLD464_Codice)
            dcLD465_Ammontare = New DataColumn("LD465_Ammontare", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcLD465_Ammontare)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            ' Sys_Identity numbers new rows 1, 2, 3 and so on within this table instance, and it
            ' cannot be null.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, MappingType.Element)
            dcSys_Identity.AllowDBNull = false
            dcSys_Identity.AutoIncrement = true
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            ' Sys_NumDic forbids null and has no default, so it must be assigned before the row is
            ' added, or the add fails.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, MappingType.Element)
            dcSys_NumDic.AllowDBNull = false
            MyBase.Columns.Add(dcSys_NumDic)
            ' The final True makes this constraint the table's primary key. That also forbids
            ' nulls in its six columns, and FindByKey searches this key. While constraints are
            ' enforced, two rows with the same six values cannot coexist.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_265", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiavePadreMov, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, true))
        End Sub

        ''' <summary>
        ''' Column accessors return the cached fields, which are Nothing if InitVars found no column
        ''' of that name.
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

        Public ReadOnly Property LD462_CodiceColumn() As DataColumn
            Get
                Return dcLD462_Codice
            End Get
        End Property

        Public ReadOnly Property LD463_AmmontareColumn() As DataColumn
            Get
                Return dcLD463_Ammontare
            End Get
        End Property

        Public ReadOnly Property LD464_CodiceColumn() As DataColumn
            Get
                Return dcLD464_Codice
            End Get
        End Property

        Public ReadOnly Property LD465_AmmontareColumn() As DataColumn
            Get
                Return dcLD465_Ammontare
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
        ''' Counts every row in the collection, including rows marked Deleted whose change has not
        ''' yet been accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes Rows by position. The cast holds because NewRowFromBuilder creates only
        ''' _740_265Row instances.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_265Row
            Get
                Return CType(Rows(index), _740_265Row)
            End Get
        End Property

        ''' <summary>
        ''' Copies the schema without rows. InitVars points the clone's fields at its own columns
        ''' rather than at those of the source table.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_265DataTable = CType(MyBase.Clone, _740_265DataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Returns a detached row carrying the table's defaults. The row becomes part of the table
        ''' only through Add_740_265Row.
        ''' </summary>
        Public Function New_740_265Row() As _740_265Row
            Return CType(NewRow, _740_265Row)
        End Function

        ''' <summary>
        ''' Rows.Remove deletes and accepts in one step, so the row is gone without being kept as a
        ''' pending deletion.
        ''' </summary>
        Public Sub Remove_740_265Row(ByVal row As _740_265Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the primary key and the non-null columns, so a duplicate key or an unset
        ''' Sys_NumDic throws here.
        ''' </summary>
        Public Sub Add_740_265Row(ByVal row As _740_265Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the underlying rows, each of which is a _740_265Row.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' DataTable calls this each time it creates a row, which is what makes every row of this
        ''' table typed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_265Row(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which element type to use for the row arrays it builds, such as those
        ''' returned by Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_265Row)
        End Function

        ''' <summary>
        ''' Arguments must follow the constraint's column order: the five key columns, then
        ''' Sys_NumArc. Returns Nothing when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiavePadreMov As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_265Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_265Row)
        End Function
    End Class

    ''' <summary>
    ''' Typed row: one property per column, each reading or writing through the base row helpers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_265Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Typed table cached at construction, so each property reaches its column without casting
        ''' Table again.
        ''' </summary>
        Private dt740_265 as _740_265DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_265 = CType(Me.Table, _740_265DataTable)
        End Sub


        Public Property FLAG() As String
            Get
                ' Every getter writes obj back to the column after the conversion call only when
                ' it differs from the cell, so a plain read is not an assignment to the row.
                Dim objfld As DataColumn = Me.dt740_265.FLAGColumn
                Dim obj as object = Me(objfld)
                dim objVal As String = Me.GetFieldString(obj,dt740_265.FLAGColumn.ColumnName)
                If Not Object.Equals(Me(objfld), obj) Then Me(objfld) = obj
                Return objVal
            End Get
            Set
                ' Setters, by contrast, read the cell and let SetField derive the new content from
                ' it and from value. They always assign the result back, so column-change events
                ' fire even when nothing changed.
                Dim objfld As DataColumn = Me.dt740_265.FLAGColumn
                Dim obj as object = Me(objfld)
                Me.SetField(obj, value, dt740_265.FLAGColumn.ColumnName)
                Me(objfld) = obj
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Dim objfld As DataColumn = Me.dt740_265.DatVarColumn
                Dim obj as object = Me(objfld)
                dim objVal As String = Me.GetFieldString(obj,dt740_265.DatVarColumn.ColumnName)
                If Not Object.Equals(Me(objfld), obj) Then Me(objfld) = obj
                Return objVal
            End Get
            Set
                Dim objfld As DataColumn = Me.dt740_265.DatVarColumn
                Dim obj as object = Me(objfld)
                Me.SetField(obj, value, dt740_265.DatVarColumn.ColumnName)
                Me(objfld) = obj
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Dim objfld As DataColumn = Me.dt740_265.OraVarColumn
                Dim obj as object = Me(objfld)
                dim objVal As String = Me.GetFieldString(obj,dt740_265.OraVarColumn.ColumnName)
                If Not Object.Equals(Me(objfld), obj) Then Me(objfld) = obj
                Return objVal
            End Get
            Set
                Dim objfld As DataColumn = Me.dt740_265.OraVarColumn
                Dim obj as object = Me(objfld)
                Me.SetField(obj, value, dt740_265.OraVarColumn.ColumnName)
                Me(objfld) = obj
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Dim objfld As DataColumn = Me.dt740_265.FlagEditColumn
                Dim obj as object = Me(objfld)
                dim objVal As String = Me.GetFieldString(obj,dt740_265.FlagEditColumn.ColumnName)
                If Not Object.Equals(Me(objfld), obj) Then Me(objfld) = obj
                Return objVal
            End Get
            Set
                Dim objfld As DataColumn = Me.dt740_265.FlagEditColumn
                Dim obj as object = Me(objfld)
                Me.SetField(obj, value, dt740_265.FlagEditColumn.ColumnName)
                Me(objfld) = obj
            End Set
        End Property

        ''' <summary>
        ''' First key column. Changing it on a row already in the table is checked against the
        ''' primary key and throws on a duplicate.
        ''' </summary>
        Public Property ChiavePadreDic() As String
            Get
                Dim objfld As DataColumn = Me.dt740_265.ChiavePadreDicColumn
                Dim obj as object = Me(objfld)
                dim objVal As String = Me.GetFieldString(obj,dt740_265.ChiavePadreDicColumn.ColumnName)
                If Not Object.Equals(Me(objfld), obj) Then Me(objfld) = obj
                Return objVal
            End Get
            Set
                Dim objfld As DataColumn = Me.dt740_265.ChiavePadreDicColumn
                Dim obj as object = Me(objfld)
                Me.SetField(obj, value, dt740_265.ChiavePadreDicColumn.ColumnName)
                Me(objfld) = obj
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Dim objfld As DataColumn = Me.dt740_265.ChiavePadreCustomColumn
                Dim obj as object = Me(objfld)
                dim objVal As String = Me.GetFieldString(obj,dt740_265.ChiavePadreCustomColumn.ColumnName)
                If Not Object.Equals(Me(objfld), obj) Then Me(objfld) = obj
                Return objVal
            End Get
            Set
                Dim objfld As DataColumn = Me.dt740_265.ChiavePadreCustomColumn
                Dim obj as object = Me(objfld)
                Me.SetField(obj, value, dt740_265.ChiavePadreCustomColumn.ColumnName)
                Me(objfld) = obj
            End Set
        End Property

        Public Property ChiavePadreMov() As String
            Get
                Dim objfld As DataColumn = Me.dt740_265.ChiavePadreMovColumn
                Dim obj as object = Me(objfld)
                dim objVal As String = Me.GetFieldString(obj,dt740_265.ChiavePadreMovColumn.ColumnName)
                If Not Object.Equals(Me(objfld), obj) Then Me(objfld) = obj
                Return objVal
            End Get
            Set
                Dim objfld As DataColumn = Me.dt740_265.ChiavePadreMovColumn
                Dim obj as object = Me(objfld)
                Me.SetField(obj, value, dt740_265.ChiavePadreMovColumn.ColumnName)
                Me(objfld) = obj
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Dim objfld As DataColumn = Me.dt740_265.ChiaveCustomColumn
                Dim obj as object = Me(objfld)
                dim objVal As String = Me.GetFieldString(obj,dt740_265.ChiaveCustomColumn.ColumnName)
                If Not Object.Equals(Me(objfld), obj) Then Me(objfld) = obj
                Return objVal
            End Get
            Set
                Dim objfld As DataColumn = Me.dt740_265.ChiaveCustomColumn
                Dim obj as object = Me(objfld)
                Me.SetField(obj, value, dt740_265.ChiaveCustomColumn.ColumnName)
                Me(objfld) = obj
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Dim objfld As DataColumn = Me.dt740_265.ChiaveMovColumn
                Dim obj as object = Me(objfld)
                dim objVal As String = Me.GetFieldString(obj,dt740_265.ChiaveMovColumn.ColumnName)
                If Not Object.Equals(Me(objfld), obj) Then Me(objfld) = obj
                Return objVal
            End Get
            Set
                Dim objfld As DataColumn = Me.dt740_265.ChiaveMovColumn
                Dim obj as object = Me(objfld)
                Me.SetField(obj, value, dt740_265.ChiaveMovColumn.ColumnName)
                Me(objfld) = obj
            End Set
        End Property

        Public Property LD462_Codice() As Int16
            Get
                Dim objfld As DataColumn = Me.dt740_265.LD462_CodiceColumn
                Dim obj as object = Me(objfld)
                dim objVal As Int16 = Me.GetFieldShort(obj,dt740_265.LD462_CodiceColumn.ColumnName)
                If Not Object.Equals(Me(objfld), obj) Then Me(objfld) = obj
                Return objVal
            End Get
            Set
                ' Pipes on both sides rule out partial matches. A value of 1 becomes "|1|", which
                ' is absent from the list even though 13 contains that digit. A value of 4 becomes
                ' "|4|", is found, and is stored. A rejected value shows a message box and leaves
                ' the cell unchanged, without an exception.
                If Not "|0|2|4|6|8|9|13|14|15|16|17|".Contains("|" & value.ToString & "|") Then
                    MsgBox(System.String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna LD462_Codice della tabella 740_265", value.ToString))
                else
                    Dim objfld As DataColumn = Me.dt740_265.LD462_CodiceColumn
                    Dim obj as object = Me(objfld)
                    Me.SetField(obj, value, dt740_265.LD462_CodiceColumn.ColumnName)
                    Me(objfld) = obj
                End If
            End Set
        End Property

        ''' <summary>
        ''' The plain read passes False as the third argument of GetFieldDec. The overload below
        ''' lets the caller choose it.
        ''' </summary>
        Public Property LD463_Ammontare() As Decimal
            Get
                Dim objfld As DataColumn = Me.dt740_265.LD463_AmmontareColumn
                Dim obj as object = Me(objfld)
                dim objVal As Decimal = Me.GetFieldDec(obj,dt740_265.LD463_AmmontareColumn.ColumnName,false)
                If Not Object.Equals(Me(objfld), obj) Then Me(objfld) = obj
                Return objVal
            End Get
            Set
                Dim objfld As DataColumn = Me.dt740_265.LD463_AmmontareColumn
                Dim obj as object = Me(objfld)
                Me.SetField(obj, value, dt740_265.LD463_AmmontareColumn.ColumnName)
                Me(objfld) = obj
            End Set
        End Property

        ''' <summary>
        ''' Same read as LD463_Ammontare, except that the caller supplies the third argument of
        ''' GetFieldDec. It is read-only, so writes go through the plain property.
        ''' </summary>
        Public ReadOnly Property LD463_Ammontare(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objfld As DataColumn = Me.dt740_265.LD463_AmmontareColumn
                Dim obj as object = Me(objfld)
                dim objVal As Decimal = Me.GetFieldDec(obj,dt740_265.LD463_AmmontareColumn.ColumnName,bolNegative)
                If Not Object.Equals(Me(objfld), obj) Then Me(objfld) = obj
                Return objVal
            End Get
        End Property

        Public Property LD464_Codice() As Int16
            Get
                Dim objfld As DataColumn = Me.dt740_265.LD464_CodiceColumn
                Dim obj as object = Me(objfld)
                dim objVal As Int16 = Me.GetFieldShort(obj,dt740_265.LD464_CodiceColumn.ColumnName)
                If Not Object.Equals(Me(objfld), obj) Then Me(objfld) = obj
                Return objVal
            End Get
            Set
                ' Unlike LD462_Codice, this setter checks no list of allowed values.
                Dim objfld As DataColumn = Me.dt740_265.LD464_CodiceColumn
                Dim obj as object = Me(objfld)
                Me.SetField(obj, value, dt740_265.LD464_CodiceColumn.ColumnName)
                Me(objfld) = obj
            End Set
        End Property

        Public Property LD465_Ammontare() As Decimal
            Get
                Dim objfld As DataColumn = Me.dt740_265.LD465_AmmontareColumn
                Dim obj as object = Me(objfld)
                dim objVal As Decimal = Me.GetFieldDec(obj,dt740_265.LD465_AmmontareColumn.ColumnName,false)
                If Not Object.Equals(Me(objfld), obj) Then Me(objfld) = obj
                Return objVal
            End Get
            Set
                Dim objfld As DataColumn = Me.dt740_265.LD465_AmmontareColumn
                Dim obj as object = Me(objfld)
                Me.SetField(obj, value, dt740_265.LD465_AmmontareColumn.ColumnName)
                Me(objfld) = obj
            End Set
        End Property

        ''' <summary>
        ''' Same caller-chosen third-argument read as the LD463_Ammontare overload, for this column.
        ''' </summary>
        Public ReadOnly Property LD465_Ammontare(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objfld As DataColumn = Me.dt740_265.LD465_AmmontareColumn
                Dim obj as object = Me(objfld)
                dim objVal As Decimal = Me.GetFieldDec(obj,dt740_265.LD465_AmmontareColumn.ColumnName,bolNegative)
                If Not Object.Equals(Me(objfld), obj) Then Me(objfld) = obj
                Return objVal
            End Get
        End Property

        ''' <summary>
        ''' Sixth part of the primary key, so changing it on an added row is checked for duplicates
        ''' like the other key columns.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Dim objfld As DataColumn = Me.dt740_265.Sys_NumArcColumn
                Dim obj as object = Me(objfld)
                dim objVal As String = Me.GetFieldString(obj,dt740_265.Sys_NumArcColumn.ColumnName)
                If Not Object.Equals(Me(objfld), obj) Then Me(objfld) = obj
                Return objVal
            End Get
            Set
                Dim objfld As DataColumn = Me.dt740_265.Sys_NumArcColumn
                Dim obj as object = Me(objfld)
                Me.SetField(obj, value, dt740_265.Sys_NumArcColumn.ColumnName)
                Me(objfld) = obj
            End Set
        End Property

        Public Property Sys_Identity() As Int32
            Get
                Dim objfld As DataColumn = Me.dt740_265.Sys_IdentityColumn
                Dim obj as object = Me(objfld)
                dim objVal As Int32 = Me.GetFieldInt(obj,dt740_265.Sys_IdentityColumn.ColumnName)
                If Not Object.Equals(Me(objfld), obj) Then Me(objfld) = obj
                Return objVal
            End Get
            Set
                ' Assigning here replaces the number that the autoincrement column generated for
                ' this row.
                Dim objfld As DataColumn = Me.dt740_265.Sys_IdentityColumn
                Dim obj as object = Me(objfld)
                Me.SetField(obj, value, dt740_265.Sys_IdentityColumn.ColumnName)
                Me(objfld) = obj
            End Set
        End Property

        Public Property Sys_NumDic() As Int32
            Get
                Dim objfld As DataColumn = Me.dt740_265.Sys_NumDicColumn
                Dim obj as object = Me(objfld)
                dim objVal As Int32 = Me.GetFieldInt(obj,dt740_265.Sys_NumDicColumn.ColumnName)
                If Not Object.Equals(Me(objfld), obj) Then Me(objfld) = obj
                Return objVal
            End Get
            Set
                ' This is the non-nullable column that must be set before Add_740_265Row.
                Dim objfld As DataColumn = Me.dt740_265.Sys_NumDicColumn
                Dim obj as object = Me(objfld)
                Me.SetField(obj, value, dt740_265.Sys_NumDicColumn.ColumnName)
                Me(objfld) = obj
            End Set
        End Property

    End Class

End Class
