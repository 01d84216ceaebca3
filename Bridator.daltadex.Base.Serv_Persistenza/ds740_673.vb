' A strongly typed DataSet holding one table named "740_673", with thirteen typed columns, a
' five-column primary key and a typed row class. A new dataset builds its table through InitClass,
' which in turn builds the columns and key in the table's own InitClass. A deserialized dataset
' instead rebuilds its schema from the serialized XmlSchema entry and merges it in. Both paths end
' with the cached table and column fields bound to the live objects, which InitVars does by name
' after any clone or merge. Rows keep a reference to their table and route every property through
' its column accessors to the base-class GetField/SetField helpers. Option Strict Off lets
' implicit narrowing conversions compile, such as the DataTable returned as DataTableBase in
' GetTabellaByType.
Option Strict Off
Option Explicit On 
Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_673
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the typed table, set by InitClass or InitVars; it is Nothing when the
    ''' dataset holds no table named "740_673".
    ''' </summary>
    Private dt740_673 As _740_673DataTable


    ''' <summary>
    ''' Builds a fresh, empty schema: the table with all its columns and its primary key.
    ''' </summary>
    Public Sub New()

        MyBase.New
	Call InitClass
    End Sub

    ''' <summary>
    ''' Deserialization constructor: rebuilds the schema from the "XmlSchema" entry when one is
    ''' present, otherwise builds the default schema, and only then loads the serialized data.
    ''' </summary>
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.new()
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ' Parses the schema text into a scratch DataSet whose tables and columns are then
            ' merged into this one.
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' The typed table is created empty here; its columns arrive through the Merge below,
            ' because MissingSchemaAction.Add copies over any column the scratch schema has and
            ' this table lacks.
            If (Not (ds.Tables("740_673")) Is Nothing) Then
                Me.Tables.Add(New _740_673DataTable(ds.Tables("740_673")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Passing False for preserveChanges means values from the scratch set overwrite those
            ' here when rows match.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must run after Merge, since the column fields can only be bound once the merged
            ' columns exist.
            Me.InitVars()
        Else
            InitClass()
        End If
        ' Loads the serialized row data into the schema just built, so it has to stay the last
        ' step.
        MyBase.GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Re-binds the cached table field by name, and through it the table's column fields, after the
    ''' dataset's tables have been replaced by cloning or deserialization.
    ''' </summary>
    Friend Sub InitVars()

        ' Tables("740_673") yields Nothing when no such table exists, and the table's InitVars is
        ' then skipped; a table of that name that is not the typed class makes this CType throw.
        dt740_673 = CType(Tables("740_673"), _740_673DataTable)
        If (Not (dt740_673) Is Nothing) Then
            dt740_673.InitVars()
        End If

    End Sub

    ''' <summary>
    ''' Creates the typed table and registers it; its name must stay "740_673" because InitVars and
    ''' the deserialization path look it up by that name.
    ''' </summary>
    Private Sub InitClass()

        Me.DataSetName = "ds740_673"
        Me.EnforceConstraints = True
        dt740_673 = New _740_673DataTable
        MyBase.Tables.Add(dt740_673)
    End Sub

    ''' <summary>
    ''' Returning False here and for Relations tells design-time serializers not to write these
    ''' collections, since InitClass or the XmlSchema entry recreates them.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly; a subclass of objtype
    ''' does not match, and Nothing comes back when no table matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        For Each objTable As DataTable In Me.Tables
            If Object.Equals(objTable.GetType, objtype) Then
                Return objTable
            End If
        Next
        Return Nothing
    End Function


    Public ReadOnly Property _740_673() As _740_673DataTable
        Get
            Return dt740_673
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema into a new instance, and InitVars then points that
    ''' instance's cached field at its own table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_673 = CType(MyBase.Clone, ds740_673)
        cln.InitVars()
        Return cln
    End Function


    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_673DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column objects, bound either by InitClass when the table is built or by InitVars
        ''' when the columns already exist.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_M As DataColumn
        Private dcM33c1 As DataColumn
        Private dcM33c2 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Builds the columns and key, then sets the base-class properties that both constructors
        ''' assign with identical values.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_673")
            InitClass()
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Takes only the name of the given table; no columns are created here, so the caller must
        ''' supply them, as the dataset's deserialization constructor does through Merge followed by
        ''' InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)

            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Looks up each column by name; a name missing from Columns leaves its field Nothing, and
        ''' any row property using that field will then fail.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadreDic = Columns("ChiavePadreDic")
            dcChiavePadreCustom = Columns("ChiavePadreCustom")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcCalc_M = Columns("Calc_M")
            dcM33c1 = Columns("M33c1")
            dcM33c2 = Columns("M33c2")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")

        End Sub

        Private Sub InitClass()
            ' Each string column has a MaxLength, and the column rejects longer values with an
            ' ArgumentException; for example, assigning "ABCD" to ChiaveCustom (MaxLength 3)
            ' fails.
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
            ' The "PK" extended property is metadata only and enforces nothing; key uniqueness
            ' comes from the constraint at the end of InitClass.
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
            ' Int16 column, so values must fit in -32768 to 32767; M33c1 and M33c2 are Int64.
            dcCalc_M = New DataColumn("Calc_M", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalc_M)
            dcM33c1 = New DataColumn("M33c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcM33c1)
            dcM33c2 = New DataColumn("M33c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcM33c2)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)
            ' NewRow fills this value automatically: the first row gets 1, the next 2, and so on,
            ' so callers normally never set it.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            ' Non-nullable with no default value, so a row whose Sys_NumDic was never set is
            ' rejected when it is added to the table.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)

            ' The True argument makes these five columns the table's primary key, which also
            ' disallows nulls in them and lets FindByKey use Rows.Find; a duplicate key raises a
            ' ConstraintException while EnforceConstraints is True.
            Constraints.Add(New UniqueConstraint("Uqc740_673", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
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
        Public ReadOnly Property Calc_MColumn() As DataColumn
            Get
                Return dcCalc_M
            End Get
        End Property
        Public ReadOnly Property M33c1Column() As DataColumn
            Get
                Return dcM33c1
            End Get
        End Property
        Public ReadOnly Property M33c2Column() As DataColumn
            Get
                Return dcM33c2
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
        ''' Counts all rows in the collection, including those whose RowState is Deleted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Index-based access cast to the typed row; the cast holds because NewRowFromBuilder
        ''' creates every row, and an index outside 0 to Count-1 throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_673Row
            Get
                Return CType(Rows(index), _740_673Row)
            End Get
        End Property

        ''' <summary>
        ''' The cloned table gets new column objects, so InitVars re-binds the fields to them
        ''' instead of leaving the original table's columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_673DataTable = CType(MyBase.Clone, _740_673DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Returns a detached typed row that already holds its Sys_Identity value; it joins the
        ''' table only through Add_740_673Row.
        ''' </summary>
        Public Function New_740_673Row() As _740_673Row
            Return CType(NewRow, _740_673Row)
        End Function

        ''' <summary>
        ''' Rows.Remove drops the row at once instead of marking it Deleted, so no pending deletion
        ''' is left for change tracking.
        ''' </summary>
        Public Sub Remove_740_673Row(ByVal row As _740_673Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Fails if the row already belongs to a table, breaks the primary key, or leaves a
        ''' non-nullable column such as Sys_NumDic empty.
        ''' </summary>
        Public Sub Add_740_673Row(ByVal row As _740_673Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the underlying DataRow objects as Object, so callers must cast each item to
        ''' _740_673Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' The DataTable calls this for each row it creates, whether through NewRow, loading or
        ''' merging, so every row in this table is a _740_673Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _740_673Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_740_673Row)
        End Function

        ''' <summary>
        ''' Arguments follow the primary key's column order; for example,
        ''' FindByKey("A1","B","C","001",5) returns the row holding those five values, or Nothing if
        ''' there is none.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_673Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_673Row)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_673Row
        Inherits DataRowBase

        ''' <summary>
        ''' Owning table captured at construction, used by every property to reach its column; this
        ''' needs the table's column fields bound beforehand.
        ''' </summary>
        Private dt740_673 As _740_673DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_673 = CType(Me.Table, _740_673DataTable)

        End Sub

        ''' <summary>
        ''' Each getter hands the raw cell value and the column name to a typed base helper, and
        ''' each setter hands the new value and the column name to SetField.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_673.FLAGColumn), dt740_673.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_673.FLAGColumn), value, dt740_673.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_673.DatVarColumn), dt740_673.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_673.DatVarColumn), value, dt740_673.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_673.OraVarColumn), dt740_673.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_673.OraVarColumn), value, dt740_673.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_673.FlagEditColumn), dt740_673.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_673.FlagEditColumn), value, dt740_673.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_673.ChiavePadreDicColumn), dt740_673.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_673.ChiavePadreDicColumn), value, dt740_673.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_673.ChiavePadreCustomColumn), dt740_673.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_673.ChiavePadreCustomColumn), value, dt740_673.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_673.ChiaveCustomColumn), dt740_673.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt740_673.ChiaveCustomColumn), value, dt740_673.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Short matches the Int16 column type, so the setter passes the value through with no
        ''' narrowing.
        ''' </summary>
        Public Property Calc_M() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_673.Calc_MColumn), dt740_673.Calc_MColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(dt740_673.Calc_MColumn), value, dt740_673.Calc_MColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload always passes False for the helper's flag; the indexed overload below lets
        ''' the caller choose it.
        ''' </summary>
        Public Property M33c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_673.M33c1Column), dt740_673.M33c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt740_673.M33c1Column), value, dt740_673.M33c1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only form that forwards bolNegative unchanged to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property M33c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_673.M33c1Column), dt740_673.M33c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same get/set pattern as M33c1, including the overload that forwards bolNegative.
        ''' </summary>
        Public Property M33c2() As Long
            Get
                Return GetFieldlong(Me(dt740_673.M33c2Column), dt740_673.M33c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_673.M33c2Column), value, dt740_673.M33c2Column.ColumnName)
            End Set

        End Property
        Public ReadOnly Property M33c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_673.M33c2Column), dt740_673.M33c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt740_673.Sys_NumArcColumn), dt740_673.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_673.Sys_NumArcColumn), Value, dt740_673.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Setting this replaces the auto-increment value, and the result must still leave the
        ''' five-column key unique.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt740_673.Sys_IdentityColumn), dt740_673.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt740_673.Sys_IdentityColumn), Value, dt740_673.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Must be assigned before the row is added, because the column allows no nulls and has no
        ''' default.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt740_673.Sys_NumDicColumn), dt740_673.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt740_673.Sys_NumDicColumn), Value, dt740_673.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
