' Defines a typed DataSet that holds one table, "740_508", along with its typed table and row
' classes. For a fresh set, initClass builds the table. During deserialization, the constructor
' rebuilds the table from the "XmlSchema" entry and merges in its columns. After deserialization
' or cloning, initVars must re-bind the private fields that cache the table and its columns before
' the typed accessors can be used. Each row property finds its column through the table's cached
' DataColumn fields and reads or writes the value through the base-class field helpers.
Option Strict Off
Option Explicit On

Imports Bridator.Framework
Imports Bridator.Framework.Base

<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_508
Inherits Serv_DefBase.DataSetBase

''' <summary>
''' Cached reference to the set's only table, returned by the _740_508 property. It must be
''' reassigned whenever the Tables collection is rebuilt (deserialization, Clone), or the property
''' returns Nothing.
''' </summary>
Private dt740_508 As _740_508DataTable
Public Sub New()
    MyBase.New()
    initClass()
End Sub

'Per la serializzazione
Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, _
                  ByVal context As System.Runtime.Serialization.StreamingContext)


    Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
    ' If a schema is present, the table is recreated from it; otherwise initClass builds the
    ' default table. In both cases GetSerializationData runs afterwards with the same info and
    ' context.
    If Not strSchema Is Nothing Then
        Dim ds As New DataSet
        ' The schema goes into a throwaway DataSet that holds structure but no rows, so the Merge
        ' below carries over columns and constraints only.
        ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
        If Not ds.Tables("740_508") Is Nothing Then
            ' The typed table is added before Merge so that Merge fills this instance. The copying
            ' constructor takes only the name, so without this step Merge would add a plain
            ' DataTable and the cast in initVars would throw InvalidCastException.
            Me.Tables.Add(New _740_508DataTable(ds.Tables("740_508")))
        End If
        Me.DataSetName = ds.DataSetName
        Me.EnforceConstraints = ds.EnforceConstraints
        Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
        ' initVars runs after Merge because only then do the columns exist to be cached.
        Me.initVars()
    Else
        Me.initClass()
    End If
    Me.GetSerializationData(info, context)

End Sub

''' <summary>
''' Re-binds the cached table and, through it, every cached column. If the set has no "740_508"
''' table, the field stays Nothing and the column step is skipped.
''' </summary>
Friend Sub initVars()
    Me.dt740_508 = CType(Me.Tables("740_508"), _740_508DataTable)
    If Not Me.dt740_508 Is Nothing Then
        Me.dt740_508.initVars()
    End If
End Sub

Private Sub initClass()
    With Me
        .DataSetName = "ds740_508"
        ' With constraints enforced, the table's primary key throws ConstraintException when a row
        ' is added or changed to duplicate an existing key.
        .EnforceConstraints = True

        'tabella 740_508

        dt740_508 = New _740_508DataTable
        .Tables.Add(dt740_508)

    End With

End Sub


''' <summary>
''' Both overrides report that the Tables and Relations collections are not to be serialized as
''' properties; the table structure travels in the XmlSchema entry read by the serialization
''' constructor.
''' </summary>
Protected Overrides Function ShouldSerializeTables() As Boolean
    'devo mettere Return False altimenti non me le mette nello schema ?????????
    Return False
End Function

Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
End Function
''' <summary>
''' Matches on the exact runtime type through Equals, so passing a base type such as DataTable finds
''' nothing. When no table matches, the loop ends without Return and the function yields Nothing.
''' </summary>
Public Function GetTabellaByType(ByVal objtype As System.Type) As Serv_DefBase.DataTableBase
    Dim objtbl As DataTable
    For Each objtbl In Me.Tables
        If objtbl.GetType().Equals(objtype) Then
            Return CType(objtbl, Serv_DefBase.DataTableBase)
        End If
    Next

End Function

'*** tabella 740_508

Public ReadOnly Property _740_508() As _740_508DataTable
    Get
        Return dt740_508
    End Get
End Property

Public Overrides Function Clone() As DataSet
    ' InitVars points the clone's cached field at the clone's own "740_508" table, so the _740_508
    ' property of the copy does not return Nothing or this set's table.
    Dim cln As ds740_508 = CType(MyBase.Clone(), ds740_508)
    cln.InitVars()
    Return cln
End Function

<System.Diagnostics.DebuggerStepThrough()> _
Public Class _740_508DataTable
    Inherits Serv_DefBase.DataTableBase
    Implements System.Collections.IEnumerable

    ''' <summary>
    ''' Cached column references. InitClass assigns them when the table is built fresh, and initVars
    ''' assigns them after deserialization or cloning; every ...Column property and every row
    ''' accessor reads through them.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadreDic As DataColumn
    Private dcChiavePadreCustom As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcChiaveMov As DataColumn
    Private dcCodFis As DataColumn
    Private dcImposta As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn


    ''' <summary>
    ''' Builds the columns and key itself. The settings after InitClass are repeated in the
    ''' serialization constructor, and the two lists have to stay identical.
    ''' </summary>
    Friend Sub New()
        MyBase.New("740_508")
        InitClass()
        NomeDatabase = "BNSTUDIO-2025"
        YearForDbUnico = "2025"
        Schema = ""
        OrdineAggiornamento = 0
        ProgramNs = "daltadex"
    End Sub

    'Per serializzazione
    Friend Sub New(ByVal table As System.Data.DataTable)
        ' Copies only the table name and creates no columns. The columns arrive from the later
        ' Merge and are cached only once the owning set calls initVars.
        MyBase.New(table.TableName)
        NomeDatabase = "BNSTUDIO-2025"
        YearForDbUnico = "2025"
        Schema = ""
        OrdineAggiornamento = 0
        ProgramNs = "daltadex"
    End Sub

    Friend Sub initVars()

        ' Columns(name) gives Nothing for a name absent from the merged schema, which leaves that
        ' field Nothing and makes the matching row accessor unusable.
        Me.dcFLAG = MyBase.Columns("FLAG")
        Me.dcDatVar = MyBase.Columns("DatVar")
        Me.dcOraVar = MyBase.Columns("OraVar")
        Me.dcFlagEdit = MyBase.Columns("FlagEdit")
        Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
        Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
        Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
        Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
        Me.dcCodFis = MyBase.Columns("CodFis")
        Me.dcImposta = MyBase.Columns("Imposta")
        Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
        Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
        Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")

    End Sub

    Private Sub InitClass()

        Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
        ' MaxLength limits the string columns: assigning a longer value, for example two
        ' characters to FLAG or seventeen to CodFis, throws ArgumentException.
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
        ' The "PK" extended property only tags the column; the key actually enforced is the
        ' constraint at the end of InitClass. CodFis carries the tag but is not in that
        ' constraint, while Sys_NumArc is in the constraint without the tag.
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


        Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcChiaveMov.MaxLength = 4
        Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
        MyBase.Columns.Add(Me.dcChiaveMov)


        Me.dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcCodFis.MaxLength = 16
        Me.dcCodFis.ExtendedProperties.Add("PK", True)
        MyBase.Columns.Add(Me.dcCodFis)


        ' Imposta has no length limit and allows DBNull, unlike Sys_Identity and Sys_NumDic below.
        Me.dcImposta = New DataColumn("Imposta", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        MyBase.Columns.Add(Me.dcImposta)


        Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
        Me.dcSys_NumArc.MaxLength = 3
        MyBase.Columns.Add(Me.dcSys_NumArc)


        Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
        ' Each row gets its number when created. In a fresh table the first new row gets 1 and the
        ' next gets 2, and removing rows does not reset the counter.
        Me.dcSys_Identity.AllowDBNull = False
        Me.dcSys_Identity.AutoIncrement = True
        Me.dcSys_Identity.AutoIncrementSeed = 1
        Me.dcSys_Identity.AutoIncrementStep = 1
        MyBase.Columns.Add(Me.dcSys_Identity)


        Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
        ' Non-null with no default, so Sys_NumDic must be set before the row is added, or Rows.Add
        ' throws NoNullAllowedException.
        Me.dcSys_NumDic.AllowDBNull = False
        MyBase.Columns.Add(Me.dcSys_NumDic)


        ' Passing True makes this the table's primary key, which also turns off AllowDBNull on the
        ' five columns and is what Rows.Find in FindByKey searches. Example: after a row keyed
        ' "0001","001","001","0001","001" is added, adding a second row with the same five values
        ' throws ConstraintException, while changing only ChiaveMov to "0002" is accepted.
        Me.Constraints.Add(New UniqueConstraint("Uqc740_508", New System.Data.DataColumn() {Me.dcChiavePadreDic, _
                        Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, True))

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


    Public ReadOnly Property ChiaveMovColumn() As DataColumn
        Get
            Return Me.dcChiaveMov
        End Get
    End Property


    Public ReadOnly Property CodFisColumn() As DataColumn
        Get
            Return Me.dcCodFis
        End Get
    End Property


    Public ReadOnly Property ImpostaColumn() As DataColumn
        Get
            Return Me.dcImposta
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


    ''' <summary>
    ''' Count and Item read the live Rows collection, so an index taken before a removal may no
    ''' longer be valid. Item throws for any index outside 0 to Count - 1.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
        Get
            Return MyBase.Rows.Count
        End Get
    End Property
    Public Default ReadOnly Property Item(ByVal index As Integer) As _740_508Row
        Get
            Return CType(MyBase.Rows(index), _740_508Row)
        End Get
    End Property

    Public Overrides Function Clone() As System.Data.DataTable
        ' The base clone has its own columns but not the cached fields of this copy, so initVars
        ' binds them to the clone's columns.
        Dim cln As _740_508DataTable = CType(MyBase.Clone(), _740_508DataTable)
        cln.initVars()
        Return cln
    End Function

    ''' <summary>
    ''' The cast holds because NewRow builds rows through NewRowFromBuilder. The row is detached and
    ''' already carries its Sys_Identity number; it joins the table only through Add_740_508Row.
    ''' </summary>
    Public Function New_740_508Row() As _740_508Row
        Return CType(MyBase.NewRow, _740_508Row)
    End Function

    Public Sub Remove_740_508Row(ByVal row As _740_508Row)
        MyBase.Rows.Remove(row)
    End Sub


    ''' <summary>
    ''' Adding checks the primary key and the non-null columns, so a duplicate key or an unset
    ''' Sys_NumDic makes this throw.
    ''' </summary>
    Public Sub Add_740_508Row(ByVal row As _740_508Row)
        MyBase.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Yields the rows as Object; each one is a _740_508Row and can be cast back.
    ''' </summary>
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
        Return MyBase.Rows.GetEnumerator
    End Function

    Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
        Return New _740_508Row(builder)
    End Function

    ''' <summary>
    ''' Tells the DataTable which row class to use when it creates arrays of rows, matching the
    ''' class built in NewRowFromBuilder.
    ''' </summary>
    Protected Overrides Function GetRowType() As System.Type
        Return GetType(_740_508Row)
    End Function

    ''' <summary>
    ''' Arguments follow the constraint's column order, not the column order of the table. Rows.Find
    ''' returns Nothing when no row has those five values.
    ''' </summary>
    Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal ChiaveMov As System.String, ByVal Sys_NumArc As System.String) As _740_508Row
        Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_508Row)
    End Function

End Class


<System.Diagnostics.DebuggerStepThrough()> _
Public Class _740_508Row
    Inherits Serv_DefBase.DataRowBase

    ''' <summary>
    ''' Owning table, captured once at construction. Every property below uses its cached columns to
    ''' address the field in this row.
    ''' </summary>
    Private dt740_508 As _740_508DataTable

    Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
        MyBase.New(rb)
        ' The base constructor has already attached the row to its table, so Me.Table is the typed
        ' table here.
        Me.dt740_508 = CType(Me.Table, _740_508DataTable)
    End Sub

    Public Property FLAG() As System.String
        Get
            Dim dc As DataColumn = Me.dt740_508.FLAGColumn
            ' Accessors here only choose the column. Reading and writing the value is left to
            ' GetFieldString, GetFieldlong, GetFieldInt and SetField, which receive the column
            ' name alongside the value.
            Return GetFieldString(Me(dc), dc.ColumnName)
        End Get
        Set(ByVal Value As System.String)
            Dim dc As DataColumn = Me.dt740_508.FLAGColumn
            SetField(Of System.String)(Me(dc), Value, dc.ColumnName)
        End Set
    End Property

    Public Property DatVar() As System.String
        Get
            Dim dc As DataColumn = Me.dt740_508.DatVarColumn
            Return GetFieldString(Me(dc), dc.ColumnName)
        End Get
        Set(ByVal Value As System.String)
            Dim dc As DataColumn = Me.dt740_508.DatVarColumn
            SetField(Of System.String)(Me(dc), Value, dc.ColumnName)
        End Set
    End Property

    Public Property OraVar() As System.String
        Get
            Dim dc As DataColumn = Me.dt740_508.OraVarColumn
            Return GetFieldString(Me(dc), dc.ColumnName)
        End Get
        Set(ByVal Value As System.String)
            Dim dc As DataColumn = Me.dt740_508.OraVarColumn
            SetField(Of System.String)(Me(dc), Value, dc.ColumnName)
        End Set
    End Property

    Public Property FlagEdit() As System.String
        Get
            Dim dc As DataColumn = Me.dt740_508.FlagEditColumn
            Return GetFieldString(Me(dc), dc.ColumnName)
        End Get
        Set(ByVal Value As System.String)
            Dim dc As DataColumn = Me.dt740_508.FlagEditColumn
            SetField(Of System.String)(Me(dc), Value, dc.ColumnName)
        End Set
    End Property

    Public Property ChiavePadreDic() As System.String
        Get
            Dim dc As DataColumn = Me.dt740_508.ChiavePadreDicColumn
            Return GetFieldString(Me(dc), dc.ColumnName)
        End Get
        Set(ByVal Value As System.String)
            Dim dc As DataColumn = Me.dt740_508.ChiavePadreDicColumn
            SetField(Of System.String)(Me(dc), Value, dc.ColumnName)
        End Set
    End Property

    Public Property ChiavePadreCustom() As System.String
        Get
            Dim dc As DataColumn = Me.dt740_508.ChiavePadreCustomColumn
            Return GetFieldString(Me(dc), dc.ColumnName)
        End Get
        Set(ByVal Value As System.String)
            Dim dc As DataColumn = Me.dt740_508.ChiavePadreCustomColumn
            SetField(Of System.String)(Me(dc), Value, dc.ColumnName)
        End Set
    End Property

    Public Property ChiaveCustom() As System.String
        Get
            Dim dc As DataColumn = Me.dt740_508.ChiaveCustomColumn
            Return GetFieldString(Me(dc), dc.ColumnName)
        End Get
        Set(ByVal Value As System.String)
            Dim dc As DataColumn = Me.dt740_508.ChiaveCustomColumn
            SetField(Of System.String)(Me(dc), Value, dc.ColumnName)
        End Set
    End Property


    Public Property ChiaveMov() As System.String
        Get
            Dim dc As DataColumn = Me.dt740_508.ChiaveMovColumn
            Return GetFieldString(Me(dc), dc.ColumnName)
        End Get
        Set(ByVal Value As System.String)
            Dim dc As DataColumn = Me.dt740_508.ChiaveMovColumn
            SetField(Of System.String)(Me(dc), Value, dc.ColumnName)
        End Set
    End Property


    Public Property CodFis() As System.String
        Get

            Dim dc As DataColumn = Me.dt740_508.CodFisColumn
            Return GetFieldString(Me(dc), dc.ColumnName)
        End Get
        Set(ByVal Value As System.String)
            Dim dc As DataColumn = Me.dt740_508.CodFisColumn
            SetField(Of System.String)(Me(dc), Value, dc.ColumnName)
        End Set
    End Property

    Public Property Imposta() As System.Int64
        Get
            Dim dc As DataColumn = Me.dt740_508.ImpostaColumn
            ' The plain getter always passes False as the flag; the Imposta(bolNegative) overload
            ' below lets the caller pass True.
            Return GetFieldlong(Me(dc), dc.ColumnName, False)
        End Get
        Set(ByVal Value As System.Int64)
            Dim dc As DataColumn = Me.dt740_508.ImpostaColumn
            SetField(Of System.Int64)(Me(dc), Value, dc.ColumnName)
        End Set
    End Property

    Public ReadOnly Property Imposta(ByVal bolNegative As Boolean) As Long
        Get
            Dim dc As DataColumn = Me.dt740_508.ImpostaColumn
            ' Same column and helper as the plain getter, with the caller's flag forwarded
            ' unchanged.
            Return GetFieldlong(Me(dc), dc.ColumnName, bolNegative)
        End Get

    End Property

    Public Property Sys_NumArc() As System.String
        Get
            Dim dc As DataColumn = Me.dt740_508.Sys_NumArcColumn
            Return GetFieldString(Me(dc), dc.ColumnName)
        End Get
        Set(ByVal Value As System.String)
            Dim dc As DataColumn = Me.dt740_508.Sys_NumArcColumn
            SetField(Of System.String)(Me(dc), Value, dc.ColumnName)
        End Set
    End Property

    Public Property Sys_Identity() As System.Int32
        Get
            Dim dc As DataColumn = Me.dt740_508.Sys_IdentityColumn
            ' Setting Sys_Identity overwrites the auto-incremented number; to this class it is an
            ' ordinary column outside the primary key.
            Return GetFieldInt(Me(dc), dc.ColumnName)
        End Get
        Set(ByVal Value As System.Int32)
            Dim dc As DataColumn = Me.dt740_508.Sys_IdentityColumn
            SetField(Of System.Int32)(Me(dc), Value, dc.ColumnName)
        End Set
    End Property

    Public Property Sys_NumDic() As System.Int32
        Get
            Dim dc As DataColumn = Me.dt740_508.Sys_NumDicColumn
            ' Reads the value that must be set before the row is added, because the column allows
            ' no DBNull.
            Return GetFieldInt(Me(dc), dc.ColumnName)
        End Get
        Set(ByVal Value As System.Int32)
            Dim dc As DataColumn = Me.dt740_508.Sys_NumDicColumn
            SetField(Of System.Int32)(Me(dc), Value, dc.ColumnName)
        End Set
    End Property


End Class


End Class
