' Defines a serializable typed DataSet holding one table, 740_320, with a typed table class and a
' typed row class nested inside it. A new instance builds the table in InitClass. On
' deserialization the table is instead rebuilt from an XML schema: the schema is merged into a
' typed table shell, then InitVars binds the cached table field. The table then binds its cached
' column fields by name. The table class defines twenty columns, their lengths and a five-column
' primary key, and offers typed lookup, add, remove and find helpers. Each row caches its owning
' table and reads or writes every column through the base row's field helpers. Any step that
' replaces the Tables collection must be followed by InitVars, or the cached fields point at
' tables and columns the instance no longer owns.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' DebuggerStepThrough makes the debugger step over this class and its nested classes instead of
''' stopping inside their members.
''' </summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> Public Class ds740_320
    Inherits DataSetBase


#Region " Variabili locali "

    ''' <summary>
    ''' Cached typed reference to the single table, set by InitClass for new instances and by
    ''' InitVars after deserialization or cloning; it is Nothing when a deserialized schema has no
    ''' table named 740_320.
    ''' </summary>
    Private dt740_320 As _740_320DataTable

#End Region

#Region " Constructors "

    ''' <summary>
    ''' Builds an empty DataSet with its one table already created, so the _740_320 property is
    ''' usable straight away.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization path: the schema travels as a string under the key XmlSchema, and the typed
    ''' table must exist in Tables before any data is merged or read into it.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()
        ' If the stored value is Nothing, the DataSet falls back to InitClass and gets the same
        ' fresh table a new instance would have.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet
            ds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(strSchema)))
            ' The typed shell is added first, and empty: its constructor only takes the table
            ' name. Because a table with that name already exists, the following Merge fills this
            ' typed table instead of creating a plain DataTable in its place.
            If Not (ds.Tables("740_320") Is Nothing) Then _
                Me.Tables.Add(New _740_320DataTable(ds.Tables("740_320")))
            ' Name and constraint setting are copied from the schema, so a deserialized instance
            ' keeps whatever EnforceConstraints value was serialized rather than the True set by
            ' InitClass.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add makes Merge create the schema's columns and constraints
            ' inside the typed shell; preserveChanges False means incoming values win over
            ' existing ones.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must run after Merge, because the columns InitVars looks up by name only exist once
            ' Merge has added them.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' Hands the serialization info to the base DataSet so row data is loaded into the table
        ' that was just set up.
        MyBase.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Re-points the cached table field at whatever table named 740_320 is now in Tables, then lets
    ''' that table rebind its own column fields; a missing table leaves the field Nothing without
    ''' error.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt740_320 = CType(Me.Tables("740_320"), _740_320DataTable)
        If Not (Me.dt740_320 Is Nothing) Then _
            Me.dt740_320.InitVars()
    End Sub

    ''' <summary>
    ''' Fresh-instance setup; EnforceConstraints True means the table's primary key and column rules
    ''' are checked on every add and edit.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_320"
        Me.EnforceConstraints = True
        Me.dt740_320 = New _740_320DataTable
        Me.Tables.Add(dt740_320)
    End Sub

#End Region

#Region " Ovverides "

    ''' <summary>
    ''' Returning False keeps the Tables and Relations properties from being persisted as ordinary
    ''' properties; the schema comes from InitClass or from the XmlSchema entry instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Linear scan of Tables returning the first table whose runtime type equals objtype exactly,
    ''' or Nothing when none matches.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Me.Tables
            ' Exact type equality: a subclass of objtype does not match. If a matching table is
            ' not a DataTableBase, DirectCast throws InvalidCastException.
            If Object.Equals(dt.GetType, objtype) Then Return DirectCast(dt, DataTableBase)
        Next
        Return Nothing
    End Function

#End Region

#Region " Tabella 740_320 "

    ''' <summary>
    ''' Returns the cached field, not a Tables lookup, so it reflects the last InitClass or InitVars
    ''' call.
    ''' </summary>
    Public ReadOnly Property _740_320() As _740_320DataTable
        Get
            Return Me.dt740_320
        End Get
    End Property

    ''' <summary>
    ''' The base clone copies the schema into a new instance, so InitVars is needed to bind the
    ''' copy's cached field to its own table rather than leave it unset.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_320 = CType(MyBase.Clone, ds740_320)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table for 740_320: it owns the column definitions, keeps a typed field per column, and
    ''' makes every row it creates a _740_320Row.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _740_320DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable


#Region " Variabili locali "

        ''' <summary>
        ''' Cached column references, filled either by InitClass when columns are created or by
        ''' InitVars when existing columns are found by name; row properties read columns only
        ''' through these fields.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_X As DataColumn
        Private dcX4_Anno As DataColumn
        Private dcX4_DiffIVA As DataColumn
        Private dcX4_DiffCre As DataColumn
        Private dcX4_IvaPrec As DataColumn
        Private dcX4_IvaIrr As DataColumn
        Private dcX4_IvaCart As DataColumn
        Private dcX4_VersSosp As DataColumn
        Private dcX4_CreMat As DataColumn
        Private dcX4_CodFis As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

#End Region

#Region " Constructors "

        ''' <summary>
        ''' Used for fresh tables: creates the columns and then sets the base-class metadata
        ''' properties that DataTableBase exposes for this table.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_320")
            Me.InitClass()
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Used by the deserialization constructor: only the source table's name is taken, and no
        ''' columns are created, because the later Merge supplies them.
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
        ''' Lookup by name returns Nothing for a column absent from the table, so any row property
        ''' using that column would then throw a NullReferenceException.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCalc_X = MyBase.Columns("Calc_X")
            Me.dcX4_Anno = MyBase.Columns("X4_Anno")
            Me.dcX4_DiffIVA = MyBase.Columns("X4_DiffIVA")
            Me.dcX4_DiffCre = MyBase.Columns("X4_DiffCre")
            Me.dcX4_IvaPrec = MyBase.Columns("X4_IvaPrec")
            Me.dcX4_IvaIrr = MyBase.Columns("X4_IvaIrr")
            Me.dcX4_IvaCart = MyBase.Columns("X4_IvaCart")
            Me.dcX4_VersSosp = MyBase.Columns("X4_VersSosp")
            Me.dcX4_CreMat = MyBase.Columns("X4_CreMat")
            Me.dcX4_CodFis = MyBase.Columns("X4_CodFis")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Creates all twenty columns in a fixed order, then the primary key. The key must come
        ''' last, because its constraint refers to columns that must already belong to the table.
        ''' </summary>
        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength makes the column reject longer strings: assigning "AB" here throws an
            ' ArgumentException, as would a 7-character DatVar or a 5-character OraVar.
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' Marks the column with an extended property named PK set to True; nothing in this
            ' table reads it, and the real key is the constraint added at the end.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            ' Int16 columns carry no length limit; values from -32768 to 32767 fit, and setting a
            ' value outside that range through the row properties is impossible since they take
            ' Int16.
            Me.dcCalc_X = New DataColumn("Calc_X", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalc_X)
            Me.dcX4_Anno = New DataColumn("X4_Anno", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcX4_Anno)
            ' Six Int64 columns share this pattern, read through GetFieldlong with a sign flag and
            ' written through SetField.
            Me.dcX4_DiffIVA = New DataColumn("X4_DiffIVA", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcX4_DiffIVA)
            Me.dcX4_DiffCre = New DataColumn("X4_DiffCre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcX4_DiffCre)
            Me.dcX4_IvaPrec = New DataColumn("X4_IvaPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcX4_IvaPrec)
            Me.dcX4_IvaIrr = New DataColumn("X4_IvaIrr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcX4_IvaIrr)
            Me.dcX4_IvaCart = New DataColumn("X4_IvaCart", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcX4_IvaCart)
            Me.dcX4_VersSosp = New DataColumn("X4_VersSosp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcX4_VersSosp)
            Me.dcX4_CreMat = New DataColumn("X4_CreMat", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcX4_CreMat)
            Me.dcX4_CodFis = New DataColumn("X4_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' A 17-character value such as a 16-character code plus a trailing space throws on
            ' assignment; exactly 16 characters is accepted.
            Me.dcX4_CodFis.MaxLength = 16
            MyBase.Columns.Add(Me.dcX4_CodFis)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            ' Auto-numbered per table: with seed 1 and step 1, rows added to an empty table get 1,
            ' 2, 3 and so on. The value is part of the primary key, so it separates rows whose
            ' other four key parts are equal.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Has no default value, so a row added without setting Sys_NumDic fails with a
            ' NoNullAllowedException.
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' isPrimaryKey True makes these five columns the table's PrimaryKey, which also
            ' forbids nulls in them and enables Rows.Find. The three key strings and Sys_NumArc
            ' must be set before a row is added, and two rows equal in all five values are
            ' rejected.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_320", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
        End Sub

#End Region

#Region " Colonne "

        ''' <summary>
        ''' Each Column property returns the cached field, so it reads Nothing until InitClass or
        ''' InitVars has bound it.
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

        Public ReadOnly Property Calc_XColumn() As DataColumn
            Get
                Return Me.dcCalc_X
            End Get
        End Property

        Public ReadOnly Property X4_AnnoColumn() As DataColumn
            Get
                Return Me.dcX4_Anno
            End Get
        End Property

        Public ReadOnly Property X4_DiffIVAColumn() As DataColumn
            Get
                Return Me.dcX4_DiffIVA
            End Get
        End Property

        Public ReadOnly Property X4_DiffCreColumn() As DataColumn
            Get
                Return Me.dcX4_DiffCre
            End Get
        End Property

        Public ReadOnly Property X4_IvaPrecColumn() As DataColumn
            Get
                Return Me.dcX4_IvaPrec
            End Get
        End Property

        Public ReadOnly Property X4_IvaIrrColumn() As DataColumn
            Get
                Return Me.dcX4_IvaIrr
            End Get
        End Property

        Public ReadOnly Property X4_IvaCartColumn() As DataColumn
            Get
                Return Me.dcX4_IvaCart
            End Get
        End Property

        Public ReadOnly Property X4_VersSospColumn() As DataColumn
            Get
                Return Me.dcX4_VersSosp
            End Get
        End Property

        Public ReadOnly Property X4_CreMatColumn() As DataColumn
            Get
                Return Me.dcX4_CreMat
            End Get
        End Property

        Public ReadOnly Property X4_CodFisColumn() As DataColumn
            Get
                Return Me.dcX4_CodFis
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

#End Region

#Region " Indexers "

        ''' <summary>
        ''' Counts every row in the collection, including rows marked Deleted but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes the Rows collection directly; an index outside 0 to Count minus 1 throws, and
        ''' the cast is valid because every row here is created as _740_320Row.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_320Row
            Get
                Return CType(Me.Rows(index), _740_320Row)
            End Get
        End Property

#End Region

#Region " Clone "

        ''' <summary>
        ''' The base clone copies columns and constraints but not the cached fields, so InitVars
        ''' rebinds them by name to the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_320DataTable = CType(MyBase.Clone, _740_320DataTable)
            cln.InitVars()
            Return cln
        End Function

#End Region

#Region " CRUD "

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast always holds. The row comes back
        ''' detached, with Sys_Identity already numbered, and is not in the table until
        ''' Add_740_320Row.
        ''' </summary>
        Public Function New_740_320Row() As _740_320Row
            Return CType(Me.NewRow, _740_320Row)
        End Function

        ''' <summary>
        ''' Rows.Remove drops the row outright instead of marking it Deleted, so change tracking no
        ''' longer sees it.
        ''' </summary>
        Public Sub Remove_740_320Row(ByVal row As _740_320Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding runs the constraint checks: the row fails if a key column or Sys_NumDic is null,
        ''' or if its five key values duplicate another row.
        ''' </summary>
        Public Sub Add_740_320Row(ByVal row As _740_320Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the underlying rows as Object, so For Each callers must cast each item to
        ''' _740_320Row themselves.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

#End Region

#Region " New_Row "

        ''' <summary>
        ''' DataTable calls this for every new row, which is what makes NewRow, Merge and loads
        ''' produce _740_320Row instances.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_320Row(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which row type to use when it builds typed row arrays, such as the
        ''' results of Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_320Row)
        End Function

#End Region

#Region " Find "

        ''' <summary>
        ''' Arguments must follow the constraint's column order exactly. A match returns the row, no
        ''' match returns Nothing, and Sys_Identity must be the auto-numbered value, e.g. 1 for the
        ''' first row added.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_320Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_320Row)
        End Function

#End Region

    End Class

    ''' <summary>
    ''' Typed row: every property fetches its column through the owning table's cached column fields
    ''' and delegates to DataRowBase's field helpers, passing the column name along with the value.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _740_320Row
        Inherits DataRowBase


#Region " Variabili locali "

        Private dt740_320 As _740_320DataTable

#End Region

#Region " Constructors "

        ''' <summary>
        ''' Caches the owning table at construction; rows built by NewRowFromBuilder always belong
        ''' to a _740_320DataTable, so the cast holds.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_320 = CType(Me.Table, _740_320DataTable)
        End Sub

#End Region

#Region " Properties "

        ''' <summary>
        ''' String getters go through GetFieldString and setters through SetField, so any conversion
        ''' of DBNull is left to those base helpers rather than handled here.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_320.FLAGColumn), Me.dt740_320.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_320.FLAGColumn), value, Me.dt740_320.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_320.DatVarColumn), Me.dt740_320.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_320.DatVarColumn), value, Me.dt740_320.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_320.OraVarColumn), Me.dt740_320.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_320.OraVarColumn), value, Me.dt740_320.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_320.FlagEditColumn), Me.dt740_320.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_320.FlagEditColumn), value, Me.dt740_320.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_320.ChiavePadreDicColumn), Me.dt740_320.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_320.ChiavePadreDicColumn), value, Me.dt740_320.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_320.ChiavePadreCustomColumn), Me.dt740_320.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_320.ChiavePadreCustomColumn), value, Me.dt740_320.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_320.ChiaveCustomColumn), Me.dt740_320.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_320.ChiaveCustomColumn), value, Me.dt740_320.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Int16 columns are read through GetFieldShort and, apart from X4_Anno, written without
        ''' any range check.
        ''' </summary>
        Public Property Calc_X() As Int16
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_320.Calc_XColumn), Me.dt740_320.Calc_XColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                MyBase.SetField(MyBase.Item(Me.dt740_320.Calc_XColumn), value, Me.dt740_320.Calc_XColumn.ColumnName)
            End Set
        End Property

        Public Property X4_Anno() As Int16
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_320.X4_AnnoColumn), Me.dt740_320.X4_AnnoColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Substring test on the pipe-separated text: a single digit 0 to 6 is found, while
                ' 7, 10 or -1 are not, since the text has no "7" and every digit in it is followed
                ' or preceded by a pipe. The accepted range is therefore 0 to 6.
                If Not ("0|1|2|3|4|5|6").Contains(value.ToString) Then
                    ' A rejected value does not throw: the user sees a message box and the field
                    ' keeps its previous value, so callers cannot detect the failure from the
                    ' return.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna X4_Anno della tabella 740_320", value.ToString))
                Else
                    MyBase.SetField(MyBase.Item(Me.dt740_320.X4_AnnoColumn), value, Me.dt740_320.X4_AnnoColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' The plain getter always passes False as the sign flag to GetFieldlong; the ReadOnly
        ''' overload below lets the caller choose that flag.
        ''' </summary>
        Public Property X4_DiffIVA() As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_320.X4_DiffIVAColumn), Me.dt740_320.X4_DiffIVAColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(MyBase.Item(Me.dt740_320.X4_DiffIVAColumn), value, Me.dt740_320.X4_DiffIVAColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same column as the plain property, with the caller's bolNegative forwarded unchanged to
        ''' GetFieldlong; the five Int64 pairs that follow repeat this shape.
        ''' </summary>
        Public ReadOnly Property X4_DiffIVA(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_320.X4_DiffIVAColumn), Me.dt740_320.X4_DiffIVAColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X4_DiffCre() As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_320.X4_DiffCreColumn), Me.dt740_320.X4_DiffCreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(MyBase.Item(Me.dt740_320.X4_DiffCreColumn), value, Me.dt740_320.X4_DiffCreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X4_DiffCre(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_320.X4_DiffCreColumn), Me.dt740_320.X4_DiffCreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X4_IvaPrec() As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_320.X4_IvaPrecColumn), Me.dt740_320.X4_IvaPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(MyBase.Item(Me.dt740_320.X4_IvaPrecColumn), value, Me.dt740_320.X4_IvaPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X4_IvaPrec(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_320.X4_IvaPrecColumn), Me.dt740_320.X4_IvaPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X4_IvaIrr() As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_320.X4_IvaIrrColumn), Me.dt740_320.X4_IvaIrrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(MyBase.Item(Me.dt740_320.X4_IvaIrrColumn), value, Me.dt740_320.X4_IvaIrrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X4_IvaIrr(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_320.X4_IvaIrrColumn), Me.dt740_320.X4_IvaIrrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X4_IvaCart() As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_320.X4_IvaCartColumn), Me.dt740_320.X4_IvaCartColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(MyBase.Item(Me.dt740_320.X4_IvaCartColumn), value, Me.dt740_320.X4_IvaCartColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X4_IvaCart(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_320.X4_IvaCartColumn), Me.dt740_320.X4_IvaCartColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X4_VersSosp() As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_320.X4_VersSospColumn), Me.dt740_320.X4_VersSospColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(MyBase.Item(Me.dt740_320.X4_VersSospColumn), value, Me.dt740_320.X4_VersSospColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X4_VersSosp(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_320.X4_VersSospColumn), Me.dt740_320.X4_VersSospColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X4_CreMat() As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_320.X4_CreMatColumn), Me.dt740_320.X4_CreMatColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(MyBase.Item(Me.dt740_320.X4_CreMatColumn), value, Me.dt740_320.X4_CreMatColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X4_CreMat(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_320.X4_CreMatColumn), Me.dt740_320.X4_CreMatColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Stored as a string of at most 16 characters, enforced by the column's MaxLength on
        ''' assignment.
        ''' </summary>
        Public Property X4_CodFis() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_320.X4_CodFisColumn), Me.dt740_320.X4_CodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_320.X4_CodFisColumn), value, Me.dt740_320.X4_CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_320.Sys_NumArcColumn), Me.dt740_320.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_320.Sys_NumArcColumn), value, Me.dt740_320.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The column auto-numbers new rows; assigning here overrides that number, and because it
        ''' is a key column a value already used with the same other key parts makes the row clash
        ''' with another.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return MyBase.GetFieldInt(MyBase.Item(Me.dt740_320.Sys_IdentityColumn), Me.dt740_320.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Int32)
                MyBase.SetField(MyBase.Item(Me.dt740_320.Sys_IdentityColumn), value, Me.dt740_320.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Required column: a row must get a value here before it is added to the table, or the add
        ''' fails.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return MyBase.GetFieldInt(MyBase.Item(Me.dt740_320.Sys_NumDicColumn), Me.dt740_320.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Int32)
                MyBase.SetField(MyBase.Item(Me.dt740_320.Sys_NumDicColumn), value, Me.dt740_320.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class

#End Region

End Class
