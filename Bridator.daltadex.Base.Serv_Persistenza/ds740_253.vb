' Defines a typed DataSet holding one table named 740_253, a typed table class that builds its
' fourteen columns and a five-column primary key, and a typed row class whose properties read and
' write each column through helpers on DataRowBase. The constructors build or rebuild the table,
' then InitVars binds the cached table and column fields by name; deserialization and both Clone
' methods must run InitVars afterwards so those fields point at the live objects. Rows are created
' through NewRowFromBuilder, so rows in the table are _740_253Row instances and the indexer,
' FindByKey and enumeration can cast to that type.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(), DebuggerStepThrough()> _
Public Class ds740_253
    Inherits DataSetBase

    Private dt740_253 As _740_253DataTable
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' When the serialized data carries an XmlSchema string, only the schema is loaded into a
    ''' scratch DataSet and its shape is copied onto this instance; otherwise the default table is
    ''' built as in the parameterless constructor. The base GetSerializationData call runs last in
    ''' both branches, after the tables and cached fields exist.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The table-only constructor adds no columns; they arrive through the Merge below,
            ' whose MissingSchemaAction.Add copies them from the scratch schema.
            If Not (ds.Tables("740_253") Is Nothing) Then MyBase.Tables.Add(New _740_253DataTable(ds.Tables("740_253")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The scratch set was filled by ReadXmlSchema alone and holds no rows, so this merge
            ' transfers structure rather than data.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' The table's columns came from the schema rather than from InitClass, so the cached
            ' fields are bound by name here.
            Me.InitVars()
        Else
            InitClass()
        End If
        MyBase.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' If no table named 740_253 exists, dt740_253 becomes Nothing and the _740_253 property
    ''' returns Nothing; if one exists but is not a _740_253DataTable, the CType throws
    ''' InvalidCastException.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.dt740_253 = CType(MyBase.Tables("740_253"), _740_253DataTable)
        If Not (Me.dt740_253 Is Nothing) Then
            Me.dt740_253.InitVars()
        End If
    End Sub
    ''' <summary>
    ''' EnforceConstraints is True, so the table's unique key and non-null columns are checked as
    ''' rows are added or changed.
    ''' </summary>
    Private Sub InitClass()
        MyBase.DataSetName = "ds740_253"
        MyBase.EnforceConstraints = True
        Me.dt740_253 = New _740_253DataTable()
        MyBase.Tables.Add(Me.dt740_253)
    End Sub

    ''' <summary>
    ''' Returning False keeps Tables and Relations from being persisted as separate properties by
    ''' designer serialization.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Compares each table's exact runtime type with objtype, so a table of a derived type does not
    ''' match; returns the first match, or Nothing when none matches. If the matching table does not
    ''' derive from DataTableBase, the cast throws InvalidCastException.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim objTable As DataTable
        For Each objTable In MyBase.Tables
            If Object.Equals(objTable.GetType(), objtype) Then
                Return CType(objTable, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _740_253() As _740_253DataTable
        Get
            Return Me.dt740_253
        End Get
    End Property

    ''' <summary>
    ''' The base clone copies structure, not rows; InitVars then re-reads the table by name so the
    ''' clone's cached field points at the table actually in its collection.
    ''' </summary>
    Public Overloads Overrides Function Clone() As DataSet
        Dim cln As ds740_253 = CType(MyBase.Clone, ds740_253)
        cln.InitVars()
        Return cln
    End Function

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <DebuggerStepThrough()> _
    Public Class _740_253DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column objects, set by InitClass when the table builds its own columns or by
        ''' InitVars when columns come from elsewhere; the ...Column properties and every row
        ''' accessor read through them.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalcolo As DataColumn
        Private dcCodZES As DataColumn
        Private dcPerImp As DataColumn
        Private dcReddito As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Builds columns and key first, then assigns fixed values to the NomeDatabase,
        ''' YearForDbUnico, Schema, OrdineAggiornamento and ProgramNs properties inherited from
        ''' DataTableBase.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_253")
            Me.InitClass()
            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"

        End Sub

        ''' <summary>
        ''' Takes only the name from the given table and skips InitClass, so the new table starts
        ''' with no columns; the caller must supply them, as the deserialization constructor does by
        ''' merging, and then call InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"

        End Sub

        ''' <summary>
        ''' The DataColumnCollection string indexer returns Nothing for a missing name, so a schema
        ''' lacking a column leaves that field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCalcolo = MyBase.Columns("Calcolo")
            Me.dcCodZES = MyBase.Columns("CodZES")
            Me.dcPerImp = MyBase.Columns("PerImp")
            Me.dcReddito = MyBase.Columns("Reddito")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")

        End Sub
        ''' <summary>
        ''' Each string column gets a MaxLength, so assigning a longer value raises
        ''' ArgumentException; for example FLAG accepts "A" but rejects "AB", and DatVar takes at
        ''' most six characters.
        ''' </summary>
        Private Sub InitClass()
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
            ' The "PK" extended property is metadata only and creates no constraint; of the five
            ' key columns, only these three carry it.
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
            Me.dcCalcolo = New DataColumn("Calcolo", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcolo)
            Me.dcCodZES = New DataColumn("CodZES", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodZES.MaxLength = 2
            MyBase.Columns.Add(Me.dcCodZES)
            Me.dcPerImp = New DataColumn("PerImp", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcPerImp.MaxLength = 2
            MyBase.Columns.Add(Me.dcPerImp)
            Me.dcReddito = New DataColumn("Reddito", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcReddito)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            ' Values are assigned when NewRow creates the row: the first row in a fresh table gets
            ' 1, the next 2, and so on.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            ' Sys_NumDic disallows DBNull and has no default, so adding a row without setting it
            ' raises NoNullAllowedException.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' With isPrimaryKey True these five columns become the table's PrimaryKey, so they
            ' stop accepting DBNull, a duplicate combination raises ConstraintException while
            ' constraints are enforced, and Rows.Find in FindByKey searches them in this order.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_253", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))

        End Sub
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
        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return Me.dcCalcolo
            End Get
        End Property
        Public ReadOnly Property CodZESColumn() As DataColumn
            Get
                Return Me.dcCodZES
            End Get
        End Property
        Public ReadOnly Property PerImpColumn() As DataColumn
            Get
                Return Me.dcPerImp
            End Get
        End Property
        Public ReadOnly Property RedditoColumn() As DataColumn
            Get
                Return Me.dcReddito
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

        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Valid indices run from 0 to Count - 1; others make Rows(index) throw
        ''' IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_253Row
            Get
                Return CType(MyBase.Rows(index), _740_253Row)
            End Get
        End Property

        ''' <summary>
        ''' InitVars rebinds the clone's cached fields by name so they point at the columns the
        ''' cloned table actually holds.
        ''' </summary>
        Public Overloads Overrides Function Clone() As DataTable
            Dim cln As _740_253DataTable = CType(MyBase.Clone, _740_253DataTable)
            cln.InitVars()
            Return cln
        End Function
        ''' <summary>
        ''' Returns a detached row whose Sys_Identity already holds its next value; it joins the
        ''' table, and is checked against constraints, only when passed to Add_740_253Row.
        ''' </summary>
        Public Function New_740_253Row() As _740_253Row

            Return CType(MyBase.NewRow, _740_253Row)
        End Function

        ''' <summary>
        ''' Rows.Remove drops the row outright instead of marking it Deleted, so GetChanges will not
        ''' report it as a deletion.
        ''' </summary>
        Public Sub Remove_740_253Row(ByVal row As _740_253Row)
            MyBase.Rows.Remove(row)
        End Sub
        ''' <summary>
        ''' Adding checks MaxLength, non-null columns and the primary key; a failing row raises an
        ''' exception and is not added.
        ''' </summary>
        Public Sub Add_740_253Row(ByVal row As _740_253Row)
            MyBase.Rows.Add(row)
        End Sub
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Rows this table creates, including those from NewRow, merging or loading, are built
        ''' here, which is why they can be cast to _740_253Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_253Row(builder)
        End Function

        ''' <summary>
        ''' Matches NewRowFromBuilder, so row arrays the table returns, such as from Select, are
        ''' typed _740_253Row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_253Row)
        End Function

        ''' <summary>
        ''' Arguments follow the primary-key column order; FindByKey("0001", "A01", "B02", "001", 7)
        ''' matches only the row whose five key columns equal those values, and returns Nothing when
        ''' no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ChiavePadreCustom As String, ChiaveCustom As String, Sys_NumArc As String, Sys_Identity As Integer) As _740_253Row


            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_253Row)
        End Function
    End Class

    ''' <summary>
    ''' Each getter passes the current cell value and the column name to a DataRowBase helper chosen
    ''' by the property's type, and each setter hands the value, cell and name to SetField.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _740_253Row
        Inherits DataRowBase

        ''' <summary>
        ''' Taken from the builder at construction so every accessor reaches the typed column
        ''' objects without casting Table again.
        ''' </summary>
        Private dt740_253 As _740_253DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_253 = CType(MyBase.Table, _740_253DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_253.FLAGColumn), Me.dt740_253.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_253.FLAGColumn), value, Me.dt740_253.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_253.DatVarColumn), Me.dt740_253.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_253.DatVarColumn), value, Me.dt740_253.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_253.OraVarColumn), Me.dt740_253.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_253.OraVarColumn), value, Me.dt740_253.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_253.FlagEditColumn), Me.dt740_253.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_253.FlagEditColumn), value, Me.dt740_253.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_253.ChiavePadreDicColumn), Me.dt740_253.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_253.ChiavePadreDicColumn), value, Me.dt740_253.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_253.ChiavePadreCustomColumn), Me.dt740_253.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_253.ChiavePadreCustomColumn), value, Me.dt740_253.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_253.ChiaveCustomColumn), Me.dt740_253.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_253.ChiaveCustomColumn), value, Me.dt740_253.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property Calcolo() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_253.CalcoloColumn), Me.dt740_253.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(MyBase.Item(Me.dt740_253.CalcoloColumn), value, Me.dt740_253.CalcoloColumn.ColumnName)
            End Set
        End Property
        Public Property CodZES() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_253.CodZESColumn), Me.dt740_253.CodZESColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_253.CodZESColumn), value, Me.dt740_253.CodZESColumn.ColumnName)
            End Set
        End Property
        Public Property PerImp() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_253.PerImpColumn), Me.dt740_253.PerImpColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_253.PerImpColumn), value, Me.dt740_253.PerImpColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The plain getter always passes False as the third GetFieldLong argument; the indexed
        ''' overload below lets the caller pass True instead.
        ''' </summary>
        Public Property Reddito() As Long
            Get
                Return MyBase.GetFieldLong(MyBase.Item(Me.dt740_253.RedditoColumn), Me.dt740_253.RedditoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_253.RedditoColumn), value, Me.dt740_253.RedditoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Reddito(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(MyBase.Item(Me.dt740_253.RedditoColumn), Me.dt740_253.RedditoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_253.Sys_NumArcColumn), Me.dt740_253.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_253.Sys_NumArcColumn), value, Me.dt740_253.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Assigning Sys_Identity replaces the auto-increment value; because it is part of the
        ''' primary key, a value already used with the same other four key values raises
        ''' ConstraintException.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(MyBase.Item(Me.dt740_253.Sys_IdentityColumn), Me.dt740_253.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(MyBase.Item(Me.dt740_253.Sys_IdentityColumn), value, Me.dt740_253.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(MyBase.Item(Me.dt740_253.Sys_NumDicColumn), Me.dt740_253.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(MyBase.Item(Me.dt740_253.Sys_NumDicColumn), value, Me.dt740_253.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
