Option Strict On

Imports System.Data
Imports System.Data.SqlClient
Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

'''<summary>
'''Helper methods used to create a well named DataSet
'''</summary>
<Serializable()> _
<DebuggerStepThrough()> _
Public Class ds740_195
    Inherits DataSetBase

#Region " Workspace Dataset Type Declarations "


    ' TABELLA: TBL_740_195
    <DebuggerStepThrough()> _
    Public Class _740_195DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Cached column references. InitClass sets them as it creates each column, and InitVars
        ''' resets them by column name after a clone or a schema merge. Every typed property of
        ''' _740_195Row and every ...Column property reads through these fields.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcCalcolo As DataColumn
        Private dcCodCred As DataColumn
        Private dcAnnoRif As DataColumn
        Private dcAmmEcc As DataColumn
        Private dcCredito As DataColumn
        Private dcResiduo As DataColumn
        Private dcCalResiduo As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Builds a complete empty table: InitClass adds all columns and the key. It then sets the
        ''' base-class database, year, schema, update-order and namespace properties to fixed
        ''' values.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_195")
            InitClass()

            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Copies only the name of the given table, not its columns. The columns arrive later, when
        ''' the DataSet merges the source schema into this table, so InitVars must run after that
        ''' merge. The base-class settings match the default constructor, so tables built either way
        ''' carry the same values.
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
        ''' Looks up each column by name. A missing column leaves its field Nothing without raising
        ''' an error, and the matching row property then fails on first use.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            'OraVar  aggiunto   05/04/2012     - UTILIZZATO x date modifica   
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcChiaveMov = MyBase.Columns("ChiaveMov")
            dcCalcolo = MyBase.Columns("Calcolo")
            dcCodCred = MyBase.Columns("CodCred")
            dcAnnoRif = MyBase.Columns("AnnoRif")
            dcAmmEcc = MyBase.Columns("AmmEcc")
            dcCredito = MyBase.Columns("Credito")
            dcResiduo = MyBase.Columns("Residuo")
            dcCalResiduo = MyBase.Columns("CalResiduo")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' The order of Columns.Add fixes the ordinal positions, FLAG being 0 and Sys_NumDic 17, so
        ''' anything that reads columns by index depends on this sequence.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, MappingType.Element)
            ' String columns get a MaxLength. For example, a 7-character DatVar would exceed this
            ' limit of 6.
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            'OraVar  aggiunto   05/04/2012     - UTILIZZATO x date modifica   
            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' Tags the column with an extended property "PK" = True. The actual primary key comes
            ' from the UniqueConstraint added at the end of InitClass, which also includes
            ' Sys_NumArc.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(String), Nothing, MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)
            ' Numeric columns have no MaxLength and no AllowDBNull restriction, so new rows hold
            ' DBNull in them until a value is set.
            dcCalcolo = New DataColumn("Calcolo", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcCalcolo)
            dcCodCred = New DataColumn("CodCred", GetType(String), Nothing, MappingType.Element)
            dcCodCred.MaxLength = 2
            MyBase.Columns.Add(dcCodCred)
            dcAnnoRif = New DataColumn("AnnoRif", GetType(String), Nothing, MappingType.Element)
            dcAnnoRif.MaxLength = 4
            MyBase.Columns.Add(dcAnnoRif)
            dcAmmEcc = New DataColumn("AmmEcc", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcAmmEcc)
            dcCredito = New DataColumn("Credito", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcCredito)
            dcResiduo = New DataColumn("Residuo", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcResiduo)
            dcCalResiduo = New DataColumn("CalResiduo", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcCalResiduo)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, MappingType.Element)
            ' Every new row gets an identity at creation: with seed 1 and step 1, the first row
            ' made by New_740_195Row holds 1, the next 2, and so on. AllowDBNull False means it
            ' can never be cleared to null.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, MappingType.Element)
            ' Sys_NumDic has no default and no auto-increment, so adding a row without setting it
            ' raises NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            ' The final True makes these five columns the table's primary key, which FindByKey
            ' relies on. With constraints enforced, adding a second row whose ChiavePadreDic,
            ' ChiavePadreCustom, ChiaveCustom, ChiaveMov and Sys_NumArc all equal an existing
            ' row's raises ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_195", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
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

        'OraVar  aggiunto   05/04/2012     - UTILIZZATO x date modifica   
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

        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property

        Public ReadOnly Property CodCredColumn() As DataColumn
            Get
                Return dcCodCred
            End Get
        End Property

        Public ReadOnly Property AnnoRifColumn() As DataColumn
            Get
                Return dcAnnoRif
            End Get
        End Property

        Public ReadOnly Property AmmEccColumn() As DataColumn
            Get
                Return dcAmmEcc
            End Get
        End Property

        Public ReadOnly Property CreditoColumn() As DataColumn
            Get
                Return dcCredito
            End Get
        End Property

        Public ReadOnly Property ResiduoColumn() As DataColumn
            Get
                Return dcResiduo
            End Get
        End Property

        Public ReadOnly Property CalResiduoColumn() As DataColumn
            Get
                Return dcCalResiduo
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
        ''' Shadows the base Count with the number of rows in Rows, including rows marked Deleted
        ''' but not yet accepted.
        ''' </summary>
        Public Overloads ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Index runs from 0 to Count - 1; Rows raises an exception outside that range. The cast
        ''' holds because NewRowFromBuilder creates every row of this table as a _740_195Row.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_195Row
            Get
                Return CType(MyBase.Rows(index), _740_195Row)
            End Get
        End Property

        ''' <summary>
        ''' The base Clone copies structure only. InitVars then points the clone's cached fields at
        ''' the clone's own columns by name, so its accessors never touch this table's columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_195DataTable = CType(MyBase.Clone(), _740_195DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The new row already has its identity and the table's columns but stays detached until
        ''' Add_740_195Row, so the key and null rules are checked only at that point.
        ''' </summary>
        Public Function New_740_195Row() As _740_195Row
            Return CType(MyBase.NewRow, _740_195Row)
        End Function

        Public Sub Remove_740_195Row(ByVal row As _740_195Row)
            ' Rows.Remove detaches the row at once rather than marking it Deleted, so a later
            ' data-adapter update sees no delete for it.
            MyBase.Rows.Remove(row)
        End Sub

        Public Sub Add_740_195Row(ByVal row As _740_195Row)
            ' The row must come from this table's New_740_195Row; a row that already belongs to
            ' any table is rejected by Rows.Add.
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the table's rows; each item is a _740_195Row typed as Object.
        ''' </summary>
        Public Overloads Function GetEnumerator() As System.Collections.IEnumerator Implements IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' DataTable calls this whenever it creates a row, which is how every row of this table
        ''' becomes a _740_195Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_195Row(builder)
        End Function


        ''' <summary>
        ''' Tells DataTable which element type to use when it builds row arrays, for example the
        ''' result of Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_195Row)
        End Function

        ''' <summary>
        ''' Arguments must follow the key's column order. For example, FindByKey("0001", "001",
        ''' "002", "0003", "001") matches only a row whose five key columns hold exactly those
        ''' strings, so "1" does not match "0001". It returns Nothing when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_195Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_195Row)
        End Function


    End Class

    ' TABELLA: TBL_740_195
    <DebuggerStepThrough()> _
    Public Class _740_195Row
        Inherits DataRowBase
        ''' <summary>
        ''' Owning table, cached so each accessor can reach its column without looking it up by
        ''' name.
        ''' </summary>
        Private dt740_195 As ds740_195._740_195DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The cast holds because only _740_195DataTable creates these rows, through
            ' NewRowFromBuilder.
            Me.dt740_195 = CType(Me.Table, ds740_195._740_195DataTable)
        End Sub


        Public Property FLAG() As String
            Get
                ' Each getter passes the raw cell value and the column name to a base-class
                ' helper, and each setter passes the new value, the current cell and the name to
                ' SetField; converting to the property's type happens in those helpers.
                Return Me.GetFieldString(MyBase.Item(dt740_195.FLAGColumn), dt740_195.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dt740_195.FLAGColumn), Value, dt740_195.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_195.DatVarColumn), dt740_195.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dt740_195.DatVarColumn), Value, dt740_195.DatVarColumn.ColumnName)
            End Set
        End Property

        'OraVar  aggiunto   05/04/2012     - UTILIZZATO x date modifica   
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_195.OraVarColumn), dt740_195.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dt740_195.OraVarColumn), Value, dt740_195.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_195.FlagEditColumn), dt740_195.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dt740_195.FlagEditColumn), Value, dt740_195.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_195.ChiavePadreDicColumn), dt740_195.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dt740_195.ChiavePadreDicColumn), Value, dt740_195.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_195.ChiavePadreCustomColumn), dt740_195.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dt740_195.ChiavePadreCustomColumn), Value, dt740_195.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_195.ChiaveCustomColumn), dt740_195.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dt740_195.ChiaveCustomColumn), Value, dt740_195.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_195.ChiaveMovColumn), dt740_195.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dt740_195.ChiaveMovColumn), Value, dt740_195.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property Calcolo() As Short
            Get
                Return Me.GetFieldShort(MyBase.Item(dt740_195.CalcoloColumn), dt740_195.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(MyBase.Item(dt740_195.CalcoloColumn), Value, dt740_195.CalcoloColumn.ColumnName)
            End Set
        End Property


        Public Property CodCred() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_195.CodCredColumn), dt740_195.CodCredColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dt740_195.CodCredColumn), Value, dt740_195.CodCredColumn.ColumnName)
            End Set
        End Property
        Public Property AnnoRif() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_195.AnnoRifColumn), dt740_195.AnnoRifColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dt740_195.AnnoRifColumn), Value, dt740_195.AnnoRifColumn.ColumnName)
            End Set
        End Property


        Public Property AmmEcc() As Long
            Get
                ' The plain Long getters always pass False as the third argument of GetFieldlong.
                Return Me.GetFieldlong(MyBase.Item(dt740_195.AmmEccColumn), dt740_195.AmmEccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(MyBase.Item(dt740_195.AmmEccColumn), Value, dt740_195.AmmEccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that lets the caller choose the third argument to GetFieldlong;
        ''' Credito and Residuo follow the same pattern.
        ''' </summary>
        Public ReadOnly Property AmmEcc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(dt740_195.AmmEccColumn), dt740_195.AmmEccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Credito() As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(dt740_195.CreditoColumn), dt740_195.CreditoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(MyBase.Item(dt740_195.CreditoColumn), Value, dt740_195.CreditoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Credito(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(dt740_195.CreditoColumn), dt740_195.CreditoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Residuo() As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(dt740_195.ResiduoColumn), dt740_195.ResiduoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(MyBase.Item(dt740_195.ResiduoColumn), Value, dt740_195.ResiduoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Residuo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(dt740_195.ResiduoColumn), dt740_195.ResiduoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CalResiduo() As Short
            Get
                Return Me.GetFieldShort(MyBase.Item(dt740_195.CalResiduoColumn), dt740_195.CalResiduoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(MyBase.Item(dt740_195.CalResiduoColumn), Value, dt740_195.CalResiduoColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(MyBase.Item(dt740_195.Sys_NumArcColumn), dt740_195.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dt740_195.Sys_NumArcColumn), Value, dt740_195.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Normally read only; the table assigns the value when the row is created.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(MyBase.Item(dt740_195.Sys_IdentityColumn), dt740_195.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(MyBase.Item(dt740_195.Sys_IdentityColumn), Value, dt740_195.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(MyBase.Item(dt740_195.Sys_NumDicColumn), dt740_195.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(MyBase.Item(dt740_195.Sys_NumDicColumn), Value, dt740_195.Sys_NumDicColumn.ColumnName)
            End Set
        End Property


    End Class


#End Region


    ''' <summary>
    ''' Cached typed table, returned by the _740_195 property. InitClass and InitVars set it; it
    ''' stays Nothing if a deserialized schema lacks the table.
    ''' </summary>
    Private dt740_195 As _740_195DataTable

    Public Sub New()
        MyBase.New()

        InitClass()
    End Sub

    ''' <summary>
    ''' Serialization constructor. When the stream carries an "XmlSchema" entry, it rebuilds the
    ''' table from that schema; otherwise it builds a fresh one. In both cases the base
    ''' GetSerializationData then reads the serialized content.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' Get the schema
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not strSchema Is Nothing Then

            Dim ds As DataSet = New DataSet()
            Dim schemaReader As New XmlTextReader(New System.IO.StringReader(strSchema))
            ' Ignoring DTDs means any DOCTYPE in the schema string is skipped rather than
            ' processed while the schema is read.
            schemaReader.DtdProcessing = DtdProcessing.Ignore
            ds.ReadXmlSchema(schemaReader)

            '=====================================================================================
            'CREAZIONE TABELLE
            '=====================================================================================
            If Not ds.Tables("740_195") Is Nothing Then Me.Tables.Add(New _740_195DataTable(ds.Tables("740_195")))

            '=====================================================================================
            ' Setting Creati Alla Creazione Atabella
            '=====================================================================================
            Me.DataSetName = ds.DataSetName
            ' Copies the source's constraint setting before the merge, so the merge runs under the
            ' same enforcement the schema declares.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add, the merge adds to the typed table, which so far has
            ' only a name, every column and constraint it lacks from the schema.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

            ' Must follow the merge: before it, the typed table has no columns for InitVars to
            ' find.
            InitVars()
        Else
            ' Without a schema, InitClass builds the standard table, as the public constructor
            ' does.
            InitClass()
        End If
        MyBase.GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        ' Finds the table by its name "740_195"; if the table is absent the field becomes Nothing
        ' and no column fields are reset.
        dt740_195 = CType(MyBase.Tables("740_195"), _740_195DataTable)
        If Not dt740_195 Is Nothing Then dt740_195.InitVars()
    End Sub

    Private Sub InitClass()
        MyBase.DataSetName = "ds740_195"
        ' Enforcing constraints makes the five-column key and the non-null columns fail at
        ' Rows.Add time, not later.
        MyBase.EnforceConstraints = True

        dt740_195 = New _740_195DataTable()
        MyBase.Tables.Add(dt740_195)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables and Relations collections out of the serialized properties;
    ''' InitClass or the schema path recreates the table instead.
    ''' </summary>
    Protected Overloads Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
#Region "---------------------- METODO PER RITORNARE TABELLA X TIPO ------------------------"

    ''' <summary>
    ''' Matches by exact type equality, so a subclass of the requested type is not returned. The
    ''' first match wins, and Nothing comes back when no table matches, for example
    ''' GetTabellaByType(GetType(DataTable)).
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        For Each Table As DataTable In Me.Tables
            If Object.Equals(Table.GetType(), objtype) Then Return DirectCast(Table, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
        Next
        Return Nothing
    End Function


#End Region


    ''' <summary>
    ''' Returns the cached field, not a lookup, so it shows the table set by the last InitClass or
    ''' InitVars.
    ''' </summary>
    Public ReadOnly Property _740_195() As _740_195DataTable
        Get
            Return dt740_195
        End Get
    End Property


    Public Overrides Function Clone() As DataSet
        ' DataSet.Clone copies the schema without rows. InitVars then resets the cached table
        ' field and its columns to the clone's own objects.
        Dim cln As ds740_195 = CType(MyBase.Clone, ds740_195)
        cln.InitVars()
        Return cln
    End Function


End Class
