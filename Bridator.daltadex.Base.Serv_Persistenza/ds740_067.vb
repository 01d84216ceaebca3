' A typed ADO.NET DataSet holding one table, "740_067", whose columns are built in code, with a
' row class that gives typed access to each column. A new instance builds the schema through
' InitClass. A deserialized instance rebuilds the schema from the serialized XML schema, then
' rebinds the cached fields through InitVars. The dataset caches its table, the table caches its
' columns, and each row caches its table, so these references must be reassigned whenever a table
' or dataset comes from cloning or deserialization. Rows are found by a five-column primary key
' through FindByKey.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable lets the dataset go through runtime serialization, which ends in the protected
''' constructor below. DebuggerStepThrough makes the debugger step over this code, as it does for
''' the nested table and row classes.
''' </summary>
<Serializable(), DebuggerStepThrough()>
Public Class ds740_067
    Inherits DataSetBase
    ''' <summary>
    ''' Cached reference to the only table. InitClass sets it on a new instance; InitVars sets it
    ''' after deserialization or cloning. It stays Nothing if a deserialized schema has no "740_067"
    ''' table, and then the _740_067 property returns Nothing.
    ''' </summary>
    Private dt740_067 As _740_067DataTable

#Region "Init class"
    ''' <summary>
    ''' The base DataSet starts empty; InitClass then adds the table with all its columns and its
    ''' key.
    ''' </summary>
    Sub New()
        MyBase.New()
        InitClass()
    End Sub

    'Costruttore secondario
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' When the payload carries an "XmlSchema" string, the table is rebuilt from that schema
        ' instead of by InitClass, so the columns follow whatever was serialized. The order of
        ' steps matters: the empty table must exist before Merge fills it, and InitVars can bind
        ' columns only after Merge has added them.
        Dim strXMLSchema As String
        strXMLSchema = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strXMLSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strXMLSchema)))
            ' This table constructor takes only the name and adds no columns. The Merge below,
            ' with MissingSchemaAction.Add, then copies the columns from the schema-only DataSet
            ' into this table of the same name.
            If Not ds.Tables("740_067") Is Nothing Then MyBase.Tables.Add(New _740_067DataTable(ds.Tables("740_067")))
            ' The dataset name and constraint enforcement come from the serialized schema, not
            ' from the defaults InitClass would set.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' The columns exist only from this point, so the table field and the table's column
            ' fields are bound here. Without this call, every Column property and row accessor
            ' would work with Nothing.
            Me.InitVars()
        Else
            ' With no schema in the payload, the code falls back to the same build as the default
            ' constructor.
            InitClass()
        End If
        ' Runs in both branches, after the tables exist, so the base DataSet can restore the
        ' serialized content into them.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Finds the table by name and then asks it to rebind its column fields. Called after
    ''' deserialization and by Clone, where the tables are not built through InitClass. The guard
    ''' skips the table step when the table is absent.
    ''' </summary>
    Friend Sub InitVars()
        dt740_067 = CType(MyBase.Tables("740_067"), _740_067DataTable)
        If Not dt740_067 Is Nothing Then dt740_067.InitVars()
    End Sub

    ''' <summary>
    ''' Builds the schema from scratch: a fixed dataset name, constraints switched on so the primary
    ''' key and non-null columns are checked, and one new table whose constructor creates every
    ''' column.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_067"
        Me.EnforceConstraints = True
        dt740_067 = New _740_067DataTable()
        Me.Tables.Add(dt740_067)
    End Sub
    ' *** SKIP ***
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False tells the DataSet base that the Tables property need not be persisted,
        ' since the table is recreated in code by InitClass or from the XML schema.
        Return False
    End Function

    ' *** SKIP ***
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' The same for Relations; this dataset defines none.
        Return False
    End Function
#End Region

#Region "GetTabellaByType"
    ''' <summary>
    ''' Scans the tables in collection order and returns the first whose runtime type equals objtype
    ''' exactly; a subclass of objtype does not match. Example: GetType(_740_067DataTable) returns
    ''' the single table, and any other type returns Nothing.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each dt As DataTable In Me.Tables
            If Equals(dt.GetType, objtype) Then
                Return CType(dt, DataTableBase)
            End If
        Next
        Return Nothing
    End Function
#End Region

    ''' <summary>
    ''' Typed table for "740_067". InitClass creates every column and the primary key. InitVars
    ''' rebinds the column fields to columns that already exist. The row-factory overrides make each
    ''' row the table builds a _740_067Row.
    ''' </summary>
    <DebuggerStepThrough()>
    Public Class _740_067DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Cached column references, exposed by the Column properties and used by every row
        ''' accessor. They stay Nothing until InitClass or InitVars assigns them.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcP80Provenienza As DataColumn
        Private dcP80ParIva As DataColumn
        Private dcP80CodId As DataColumn
        Private dcP80TipoInv As DataColumn
        Private dcP80AmmInv As DataColumn
        Private dcP80Codice As DataColumn
        Private dcP80AmmDetr As DataColumn
        Private dcP80AmmDetr50 As DataColumn
        Private dcP80ProStato As DataColumn
        Private dcP80Interessi As DataColumn
        Private dcP80Detraz As DataColumn
        Private dcP80EccDetraz As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        Friend Sub New()
            ' InitClass runs before the base settings, so the columns exist as soon as the table
            ' is constructed.
            MyBase.New("740_067")
            Me.InitClass()
            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        Friend Sub New(ByVal table As DataTable)
            ' Used by the dataset's deserialization path. It takes only the name of the given
            ' table and copies none of its columns; the dataset's Merge adds those, and InitVars
            ' binds the fields. It sets the same five base values as the other constructor, so a
            ' change to them belongs in both.
            MyBase.New(table.TableName)
            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Looks each column up by name. A name missing from the table gives Nothing for that field
        ''' rather than an error, so a schema without a column shows up later, when the matching
        ''' accessor uses the field.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcP80Provenienza = MyBase.Columns("P80Provenienza")
            Me.dcP80ParIva = MyBase.Columns("P80ParIva")
            Me.dcP80CodId = MyBase.Columns("P80CodId")
            Me.dcP80TipoInv = MyBase.Columns("P80TipoInv")
            Me.dcP80AmmInv = MyBase.Columns("P80AmmInv")
            Me.dcP80Codice = MyBase.Columns("P80Codice")
            Me.dcP80AmmDetr = MyBase.Columns("P80AmmDetr")
            Me.dcP80AmmDetr50 = MyBase.Columns("P80AmmDetr50")
            Me.dcP80ProStato = MyBase.Columns("P80ProStato")
            Me.dcP80Interessi = MyBase.Columns("P80Interessi")
            Me.dcP80Detraz = MyBase.Columns("P80Detraz")
            Me.dcP80EccDetraz = MyBase.Columns("P80EccDetraz")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            ' String columns carry a MaxLength, and the column rejects a longer value with an
            ' error. For example, a seven-character DatVar fails against its limit of 6, and an
            ' OraVar is limited to 4. The numeric columns have no length limit.
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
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
            ' The "PK" extended property marks only the three Chiave columns. Sys_NumArc and
            ' Sys_Identity are also in the primary key below but carry no such mark.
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
            ' An Int16 column whose row setter stores only the values listed in its combo string.
            Me.dcP80Provenienza = New DataColumn("P80Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP80Provenienza)
            Me.dcP80ParIva = New DataColumn("P80ParIva", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcP80ParIva.MaxLength = 11
            MyBase.Columns.Add(Me.dcP80ParIva)
            Me.dcP80CodId = New DataColumn("P80CodId", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcP80CodId.MaxLength = 20
            MyBase.Columns.Add(Me.dcP80CodId)
            Me.dcP80TipoInv = New DataColumn("P80TipoInv", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP80TipoInv)
            ' Amount columns are Int64. The row class gives each of them a second, read-only
            ' overload that passes a bolNegative flag to the base getter.
            Me.dcP80AmmInv = New DataColumn("P80AmmInv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP80AmmInv)
            Me.dcP80Codice = New DataColumn("P80Codice", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP80Codice)
            Me.dcP80AmmDetr = New DataColumn("P80AmmDetr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP80AmmDetr)
            Me.dcP80AmmDetr50 = New DataColumn("P80AmmDetr50", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP80AmmDetr50)
            Me.dcP80ProStato = New DataColumn("P80ProStato", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP80ProStato)
            Me.dcP80Interessi = New DataColumn("P80Interessi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP80Interessi)
            Me.dcP80Detraz = New DataColumn("P80Detraz", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP80Detraz)
            Me.dcP80EccDetraz = New DataColumn("P80EccDetraz", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP80EccDetraz)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            ' Sys_Identity is generated locally and may never be null. With seed 1 and step 1, the
            ' first new row gets 1, the next 2, and so on.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            ' Sys_NumDic has no default and no auto-increment. While constraints are enforced, it
            ' must be set before a row is added, or the add fails on the null check.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' The final True makes this unique constraint the table's primary key, which Rows.Find
            ' in FindByKey needs. Its column order (the three Chiave columns, then Sys_NumArc,
            ' then Sys_Identity) is the order FindByKey's values must follow. A row whose five
            ' values all equal those of an existing row is rejected.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_067", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
        End Sub

        ''' <summary>
        ''' These accessors return the cached fields, so they give Nothing until InitClass or
        ''' InitVars has run on this instance.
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

        Public ReadOnly Property P80ProvenienzaColumn() As DataColumn
            Get
                Return Me.dcP80Provenienza
            End Get
        End Property

        Public ReadOnly Property P80ParIvaColumn() As DataColumn
            Get
                Return Me.dcP80ParIva
            End Get
        End Property

        Public ReadOnly Property P80CodIdColumn() As DataColumn
            Get
                Return Me.dcP80CodId
            End Get
        End Property

        Public ReadOnly Property P80TipoInvColumn() As DataColumn
            Get
                Return Me.dcP80TipoInv
            End Get
        End Property

        Public ReadOnly Property P80AmmInvColumn() As DataColumn
            Get
                Return Me.dcP80AmmInv
            End Get
        End Property

        Public ReadOnly Property P80CodiceColumn() As DataColumn
            Get
                Return Me.dcP80Codice
            End Get
        End Property

        Public ReadOnly Property P80AmmDetrColumn() As DataColumn
            Get
                Return Me.dcP80AmmDetr
            End Get
        End Property

        Public ReadOnly Property P80AmmDetr50Column() As DataColumn
            Get
                Return Me.dcP80AmmDetr50
            End Get
        End Property

        Public ReadOnly Property P80ProStatoColumn() As DataColumn
            Get
                Return Me.dcP80ProStato
            End Get
        End Property

        Public ReadOnly Property P80InteressiColumn() As DataColumn
            Get
                Return Me.dcP80Interessi
            End Get
        End Property

        Public ReadOnly Property P80DetrazColumn() As DataColumn
            Get
                Return Me.dcP80Detraz
            End Get
        End Property

        Public ReadOnly Property P80EccDetrazColumn() As DataColumn
            Get
                Return Me.dcP80EccDetraz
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
                ' Rows.Count includes rows marked Deleted until their changes are accepted.
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_067Row
            Get
                ' Casts the row at the given position. An index outside 0 to Count - 1 raises the
                ' row collection's error.
                Return CType(Me.Rows(index), _740_067Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim dt As _740_067DataTable
            ' The base Clone builds the copy's structure. InitVars then points the copy's column
            ' fields, by name, at the columns the copy actually holds, rather than leaving them
            ' unbound.
            dt = CType(MyBase.Clone(), _740_067DataTable)
            dt.InitVars()
            Return dt
        End Function

        Public Function New_740_067Row() As _740_067Row
            ' NewRow goes through NewRowFromBuilder, so the cast holds. The row stays detached
            ' until Add_740_067Row is called, though Sys_Identity already holds its auto-increment
            ' value.
            Return CType(Me.NewRow(), _740_067Row)
        End Function

        Public Sub Remove_740_067Row(ByVal row As _740_067Row)
            ' Rows.Remove takes the row out of the collection at once, so it is not kept as a
            ' Deleted row.
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_740_067Row(ByVal row As _740_067Row)
            ' Adding a row checks the primary key, MaxLength and non-null rules. A duplicate key
            ' or an unset Sys_NumDic raises an error, and the row is not added.
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the row collection, so For Each over the table yields DataRow objects
            ' that can be cast to _740_067Row.
            Return Me.Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Row factory the base table calls whenever it builds a row, including NewRow and
            ' merged rows. This is what makes the casts in Item and New_740_067Row succeed.
            Return New _740_067Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' Reports the typed row class to the base DataTable, matching NewRowFromBuilder.
            Return GetType(_740_067Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, _
         ByVal Sys_NumArc As System.String, ByVal Sys_Identity As System.Int32) As _740_067Row
            ' The values must follow the primary key's column order. Example: FindByKey(a, b, c,
            ' d, 5) returns the row whose three Chiave columns, Sys_NumArc and Sys_Identity equal
            ' a, b, c, d and 5, or Nothing when no row matches.
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, _
                ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_067Row)
        End Function

    End Class

    Public ReadOnly Property _740_067() As _740_067DataTable
        Get
            ' Typed access to the single table, as cached by InitClass or InitVars.
            Return Me.dt740_067
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        ' After the base Clone, InitVars points the copy's table field, and that table's column
        ' fields, at the objects the copy actually holds.
        Dim cln As ds740_067 = CType(MyBase.Clone, ds740_067)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed row. Each property reads or writes its column through the base DataRowBase helpers,
    ''' passing both the current cell value and the column name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Public Class _740_067Row
        Inherits DataRowBase

        ''' <summary>
        ''' Set once in the constructor. Every accessor goes through it to reach the column objects.
        ''' </summary>
        Private dt740_067 As _740_067DataTable

        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast holds for rows built by the table's NewRowFromBuilder.
            Me.dt740_067 = CType(Me.Table, _740_067DataTable)
        End Sub


        Public Property FLAG() As System.String
            Get
                ' The column object is read from the table's cached fields on each access, so it
                ' reflects the latest InitVars.
                Return MyBase.GetFieldString(Me(Me.dt740_067.FLAGColumn), Me.dt740_067.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(Me.dt740_067.FLAGColumn), Value, Me.dt740_067.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_067.DatVarColumn), Me.dt740_067.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(Me.dt740_067.DatVarColumn), Value, Me.dt740_067.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_067.OraVarColumn), Me.dt740_067.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(Me.dt740_067.OraVarColumn), Value, Me.dt740_067.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_067.FlagEditColumn), Me.dt740_067.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(Me.dt740_067.FlagEditColumn), Value, Me.dt740_067.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_067.ChiavePadreDicColumn), Me.dt740_067.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(Me.dt740_067.ChiavePadreDicColumn), Value, Me.dt740_067.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_067.ChiavePadreCustomColumn), Me.dt740_067.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(Me.dt740_067.ChiavePadreCustomColumn), Value, Me.dt740_067.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_067.ChiaveCustomColumn), Me.dt740_067.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(Me.dt740_067.ChiaveCustomColumn), Value, Me.dt740_067.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property P80Provenienza() As System.Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_067.P80ProvenienzaColumn), Me.dt740_067.P80ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' A substring test on the value's text against "0|2". Values 0 and 2 are stored.
                ' Values such as 1 or -2 only raise a message box, and the stored value stays
                ' unchanged.
                If Not "0|2".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P80Provenienza della tabella 740_067", Value.ToString))
                Else
                    MyBase.SetField(Me(Me.dt740_067.P80ProvenienzaColumn), Value, Me.dt740_067.P80ProvenienzaColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property P80ParIva() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_067.P80ParIvaColumn), Me.dt740_067.P80ParIvaColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(Me.dt740_067.P80ParIvaColumn), Value, Me.dt740_067.P80ParIvaColumn.ColumnName)
            End Set
        End Property

        Public Property P80CodId() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_067.P80CodIdColumn), Me.dt740_067.P80CodIdColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(Me.dt740_067.P80CodIdColumn), Value, Me.dt740_067.P80CodIdColumn.ColumnName)
            End Set
        End Property

        Public Property P80TipoInv() As System.Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_067.P80TipoInvColumn), Me.dt740_067.P80TipoInvColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' The same substring test against "0|1|2|3|4|5". For example, 3 is stored, while 6
                ' or 10 raises the message and is not stored.
                If Not "0|1|2|3|4|5".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P80TipoInv della tabella 740_067", Value.ToString))
                Else
                    MyBase.SetField(Me(Me.dt740_067.P80TipoInvColumn), Value, Me.dt740_067.P80TipoInvColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property P80AmmInv() As System.Int64
            Get
                ' The plain getter passes False as the third argument; the overload below lets the
                ' caller choose bolNegative.
                Return MyBase.GetFieldlong(Me(Me.dt740_067.P80AmmInvColumn), Me.dt740_067.P80AmmInvColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(Me.dt740_067.P80AmmInvColumn), Value, Me.dt740_067.P80AmmInvColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P80AmmInv(ByVal bolNegative As Boolean) As System.Int64
            Get
                ' Same column and same base getter as the plain property, but with the caller's
                ' bolNegative instead of False.
                Return MyBase.GetFieldlong(Me(Me.dt740_067.P80AmmInvColumn), Me.dt740_067.P80AmmInvColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P80Codice() As System.Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_067.P80CodiceColumn), Me.dt740_067.P80CodiceColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' Same list and same rule as P80TipoInv: only values 0 to 5 reach the column.
                If Not "0|1|2|3|4|5".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P80Codice della tabella 740_067", Value.ToString))
                Else
                    MyBase.SetField(Me(Me.dt740_067.P80CodiceColumn), Value, Me.dt740_067.P80CodiceColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property P80AmmDetr() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_067.P80AmmDetrColumn), Me.dt740_067.P80AmmDetrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(Me.dt740_067.P80AmmDetrColumn), Value, Me.dt740_067.P80AmmDetrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P80AmmDetr(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_067.P80AmmDetrColumn), Me.dt740_067.P80AmmDetrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P80AmmDetr50() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_067.P80AmmDetr50Column), Me.dt740_067.P80AmmDetr50Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(Me.dt740_067.P80AmmDetr50Column), Value, Me.dt740_067.P80AmmDetr50Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P80AmmDetr50(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_067.P80AmmDetr50Column), Me.dt740_067.P80AmmDetr50Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P80ProStato() As System.Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_067.P80ProStatoColumn), Me.dt740_067.P80ProStatoColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' Unlike P80Provenienza, P80TipoInv and P80Codice, this Int16 setter stores any
                ' value without a list check.
                MyBase.SetField(Me(Me.dt740_067.P80ProStatoColumn), Value, Me.dt740_067.P80ProStatoColumn.ColumnName)
            End Set
        End Property

        Public Property P80Interessi() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_067.P80InteressiColumn), Me.dt740_067.P80InteressiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(Me.dt740_067.P80InteressiColumn), Value, Me.dt740_067.P80InteressiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P80Interessi(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_067.P80InteressiColumn), Me.dt740_067.P80InteressiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P80Detraz() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_067.P80DetrazColumn), Me.dt740_067.P80DetrazColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(Me.dt740_067.P80DetrazColumn), Value, Me.dt740_067.P80DetrazColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P80Detraz(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_067.P80DetrazColumn), Me.dt740_067.P80DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P80EccDetraz() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_067.P80EccDetrazColumn), Me.dt740_067.P80EccDetrazColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(Me.dt740_067.P80EccDetrazColumn), Value, Me.dt740_067.P80EccDetrazColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P80EccDetraz(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_067.P80EccDetrazColumn), Me.dt740_067.P80EccDetrazColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As System.String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_067.Sys_NumArcColumn), Me.dt740_067.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(Me.dt740_067.Sys_NumArcColumn), Value, Me.dt740_067.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As System.Int32
            Get
                Return MyBase.GetFieldInt(Me(Me.dt740_067.Sys_IdentityColumn), Me.dt740_067.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                ' Normally filled by the column's auto-increment. A value written here replaces
                ' it, and the five-column key must still stay unique.
                MyBase.SetField(Me(Me.dt740_067.Sys_IdentityColumn), Value, Me.dt740_067.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As System.Int32
            Get
                Return MyBase.GetFieldInt(Me(Me.dt740_067.Sys_NumDicColumn), Me.dt740_067.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                ' The column refuses null, so this value must be set before the row is added to
                ' the table.
                MyBase.SetField(Me(Me.dt740_067.Sys_NumDicColumn), Value, Me.dt740_067.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
