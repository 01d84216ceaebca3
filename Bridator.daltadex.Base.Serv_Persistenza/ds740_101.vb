' Defines a typed ADO.NET DataSet that holds one table, "740_101", together with a typed table
' class and a typed row class. The table class builds its columns and a five-column primary key.
' The row class reads and writes each column through base-class helpers. A new dataset calls
' InitClass to build the table in code. A deserialized dataset rebuilds the table from the
' serialized XML schema and then calls InitVars, so that the cached table and column fields point
' at the live objects; the same InitVars step follows each Clone. Rows find their column objects
' through the table that owns them, so every row property depends on that table's InitClass or
' InitVars having run.
Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase
Imports Microsoft.VisualBasic

''' <summary>
''' Serializable lets the dataset pass through .NET serialization, which comes back through the
''' protected constructor below. DebuggerStepThrough makes the debugger step over its members.
''' </summary>
<System.Serializable(), _
System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_101
    Inherits DataSetBase


        ''' <summary>
        ''' Cached typed reference to the single table. InitClass or InitVars sets it, and it stays
        ''' Nothing when a deserialized schema has no "740_101" table.
        ''' </summary>
        Private dt740_101 As _740_101DataTable


#Region " Costruttore "
    ''' <summary>
    ''' Builds an empty dataset whose table is created in code rather than read from a schema.
    ''' </summary>
    Public Sub New()

        ' Base construction completes before InitClass adds the table and sets the dataset's name
        ' and constraint checking.
        MyBase.New()
        InitClass()

    End Sub
    ''' <summary>
    ''' Serialization constructor: rebuilds the schema from the "XmlSchema" entry first, then lets
    ''' the base class load the serialized data into it.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

        ' The schema arrives as XML text. When the entry is Nothing, the else branch builds the
        ' table in code instead.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not strSchema Is Nothing Then
            Dim ds As New System.Data.DataSet

            ' A scratch DataSet parses the schema, so its table, name and settings can be copied
            ' onto this instance.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table is added first and carries only the name; the Merge below supplies
            ' its columns and constraints. If this step were skipped, Merge would add a plain
            ' DataTable and the cast in InitVars would fail.
            If Not ds.Tables("740_101") Is Nothing Then Me.Tables.Add(New _740_101DataTable(ds.Tables("740_101")))
            ' The dataset name and the constraint-checking setting come from the schema rather
            ' than the values InitClass would set.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies the columns and constraints that the typed table
            ' lacks. Because preserveChanges is False, the incoming schema takes precedence.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Binds the cached table and column fields to the objects that the Merge just
            ' produced.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' Runs only after the schema is in place, so the serialized rows load into the typed table
        ' and its columns.
        MyBase.GetSerializationData(info, context)

    End Sub
#End Region

#Region " Inizializzazione "
    ''' <summary>
    ''' Looks the table up again by name and, when it is present, rebinds its column fields. This is
    ''' needed after deserialization and Clone, where the live objects are not the ones InitClass
    ''' created.
    ''' </summary>
    Friend Overloads Sub InitVars()
            dt740_101 = CType(Me.Tables("740_101"), _740_101DataTable)
            If (Not dt740_101 Is Nothing) Then
                dt740_101.InitVars()
        End If
    End Sub
    ''' <summary>
    ''' Code-first setup: names the dataset, turns on constraint checking so the table's unique key
    ''' is enforced on every change, and adds a fresh typed table.
    ''' </summary>
    Private Overloads Sub InitClass()

        Me.DataSetName = "ds740_101"
        Me.EnforceConstraints = True

            ' The field is assigned before the table is added, so the typed property is usable as
            ' soon as InitClass returns.
            Me.dt740_101 = New _740_101DataTable
        Me.Tables.Add(dt740_101)

    End Sub
#End Region

#Region " Shared Functions "
    ''' <summary>
    ''' Returning False stops designer serialization from persisting the Tables collection, which
    ''' InitClass rebuilds.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Does the same for Relations; this dataset defines no relations.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype. Because Is compares Type
    ''' identity, a type derived from objtype does not match. Returns Nothing when no table matches,
    ''' for example on a dataset deserialized without the "740_101" table. The CType fails if the
    ''' matched table does not derive from DataTableBase.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim dt As System.Data.DataTable
        For Each dt In MyBase.Tables
            If dt.GetType Is objtype Then Return CType(dt, DataTableBase)
        Next
        Return Nothing
    End Function
#End Region

#Region " Properties "


        ''' <summary>
        ''' Returns the cached field rather than looking the table up, so it reflects whatever
        ''' InitClass or the last InitVars bound.
        ''' </summary>
        Public ReadOnly Property _740_101() As _740_101DataTable
        Get
            Return dt740_101
        End Get
    End Property
#End Region

#Region "Clone"

	''' <summary>
	''' The base Clone copies the schema into a new ds740_101. InitVars then points the clone's
	''' cached field at the table the clone actually holds.
	''' </summary>
	Public Overrides function Clone() As DataSet
	  Dim cln as ds740_101 = CType(MyBase.Clone, ds740_101)
	  cln.InitVars()
	  Clone = cln
    End Function

#End Region

        ''' <summary>
        ''' Typed table: owns the column definitions and the primary key, creates typed rows, and
        ''' gives indexed, enumerated and key-based access to them.
        ''' </summary>
        <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_101DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region " Variabili della classe "
        ''' <summary>
        ''' Column fields cached for the row properties. Each one is set by InitClass or, by column
        ''' name, by InitVars.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcKeyDic As DataColumn
        Private dcKeyRagSoc As DataColumn
        Private dcKeyCodFis As DataColumn
        Private dcNumArc As DataColumn
        Private dcRettifica As DataColumn
        Private dcIntegrat As DataColumn
        Private dcCodAnag As DataColumn
        Private dcPronSta As DataColumn
        Private dcTipoDich As DataColumn
        Private dcCompRedditi As DataColumn
        Private dcDatCtrl As DataColumn
        Private dcOraCtrl As DataColumn
        Private dcData_Sta As DataColumn
        Private dcOra_Sta As DataColumn
        Private dcDatVarForn As DataColumn
        Private dcOraVarForn As DataColumn
        Private dcGiaScar As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn
#End Region

#Region "Costruttori"

        ''' <summary>
        ''' Code-first constructor: builds the columns and the key before it sets the base-class
        ''' properties.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_101")
            Me.InitClass()
            ' The same base-class settings are repeated in the schema-based constructor, so a
            ' table rebuilt from a schema carries identical values.
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
            End Sub
        ''' <summary>
        ''' Schema-based constructor: takes only the name from the given table and builds no
        ''' columns. The caller must add the columns (the dataset does this through Merge) and then
        ''' call InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

#End Region

#Region " Inizializzazione "
        ''' <summary>
        ''' Looks up each column by name. A name missing from Columns leaves its field Nothing, and
        ''' the matching row property then fails when it is used.
        ''' </summary>
        Friend Overloads Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcKeyDic = Columns("KeyDic")
            dcKeyRagSoc = Columns("KeyRagSoc")
            dcKeyCodFis = Columns("KeyCodFis")
            dcNumArc = Columns("NumArc")
            dcRettifica = Columns("Rettifica")
            dcIntegrat = Columns("Integrat")
            dcCodAnag = Columns("CodAnag")
            dcPronSta = Columns("PronSta")
            dcTipoDich = Columns("TipoDich")
            dcCompRedditi = Columns("CompRedditi")
            dcDatCtrl = Columns("DatCtrl")
            dcOraCtrl = Columns("OraCtrl")
            dcData_Sta = Columns("Data_Sta")
            dcOra_Sta = Columns("Ora_Sta")
            dcDatVarForn = Columns("DatVarForn")
            dcOraVarForn = Columns("OraVarForn")
            dcGiaScar = Columns("GiaScar")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_ProcessId = Columns("Sys_ProcessId")
            dcSys_UserNumber = Columns("Sys_UserNumber")
        End Sub

        ''' <summary>
        ''' Creates each column with its .NET type and, for strings, a MaxLength, then adds the
        ''' unique key. Assigning a longer string raises an ArgumentException; for example, "12345"
        ''' written into KeyDic (MaxLength 4) is refused.
        ''' </summary>
        Private Overloads Sub InitClass()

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
            dcKeyDic = New DataColumn("KeyDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcKeyDic.MaxLength = 4
            ' Tags the column with a "PK" extended property for code that reads
            ' ExtendedProperties. The constraint at the end of this method defines the table's
            ' actual key, which includes KeyDic and NumArc but not KeyRagSoc or KeyCodFis.
            dcKeyDic.ExtendedProperties.Add("PK", True)
            Columns.Add(dcKeyDic)
            dcKeyRagSoc = New DataColumn("KeyRagSoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcKeyRagSoc.MaxLength = 40
            dcKeyRagSoc.ExtendedProperties.Add("PK", True)
            Columns.Add(dcKeyRagSoc)
            dcKeyCodFis = New DataColumn("KeyCodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcKeyCodFis.MaxLength = 17
            dcKeyCodFis.ExtendedProperties.Add("PK", True)
            Columns.Add(dcKeyCodFis)
            dcNumArc = New DataColumn("NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNumArc.MaxLength = 3
            dcNumArc.ExtendedProperties.Add("PK", True)
            Columns.Add(dcNumArc)
            dcRettifica = New DataColumn("Rettifica", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRettifica.MaxLength = 1
            Columns.Add(dcRettifica)
            dcIntegrat = New DataColumn("Integrat", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcIntegrat.MaxLength = 1
            Columns.Add(dcIntegrat)
            dcCodAnag = New DataColumn("CodAnag", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodAnag.MaxLength = 12
            Columns.Add(dcCodAnag)
            dcPronSta = New DataColumn("PronSta", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPronSta.MaxLength = 1
            Columns.Add(dcPronSta)
            ' TipoDich is the only Int16 column. Every column before the Sys_ columns is a string.
            dcTipoDich = New DataColumn("TipoDich", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTipoDich)
            dcCompRedditi = New DataColumn("CompRedditi", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCompRedditi.MaxLength = 1
            Columns.Add(dcCompRedditi)
            dcDatCtrl = New DataColumn("DatCtrl", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatCtrl.MaxLength = 8
            Columns.Add(dcDatCtrl)
            dcOraCtrl = New DataColumn("OraCtrl", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraCtrl.MaxLength = 6
            Columns.Add(dcOraCtrl)
            dcData_Sta = New DataColumn("Data_Sta", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcData_Sta.MaxLength = 8
            Columns.Add(dcData_Sta)
            dcOra_Sta = New DataColumn("Ora_Sta", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOra_Sta.MaxLength = 6
            Columns.Add(dcOra_Sta)
            dcDatVarForn = New DataColumn("DatVarForn", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVarForn.MaxLength = 8
            Columns.Add(dcDatVarForn)
            dcOraVarForn = New DataColumn("OraVarForn", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVarForn.MaxLength = 6
            Columns.Add(dcOraVarForn)
            dcGiaScar = New DataColumn("GiaScar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcGiaScar.MaxLength = 1
            Columns.Add(dcGiaScar)
            ' The column is non-nullable and auto-increments from 1 in steps of 1. The first new
            ' row in a fresh table gets 1, the next gets 2, and so on, which keeps the key unique
            ' when the other key parts repeat.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            ' Sys_ProcessId and Sys_UserNumber are plain Int32 columns until the key constraint
            ' below makes them part of the primary key.
            dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSys_ProcessId)
            dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSys_UserNumber)
            
            ' With isPrimaryKey set to True, this constraint becomes the table's PrimaryKey. That
            ' makes its five columns non-nullable and lets Rows.Find work. The column order here
            ' is the order in which FindByKey must pass its values. With EnforceConstraints on, a
            ' second row with the same five values raises a ConstraintException.
            Constraints.Add(New UniqueConstraint("Uqc740_101", New DataColumn() {dcKeyDic, dcNumArc, dcSys_Identity, dcSys_ProcessId, dcSys_UserNumber}, True))
        End Sub
#End Region

#Region " Properties "
        ''' <summary>
        ''' These column accessors feed the row properties. They return the cached fields, so they
        ''' are Nothing until InitClass or InitVars has run.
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

        Public ReadOnly Property KeyDicColumn() As DataColumn
            Get
                Return dcKeyDic
            End Get
        End Property

        Public ReadOnly Property KeyRagSocColumn() As DataColumn
            Get
                Return dcKeyRagSoc
            End Get
        End Property

        Public ReadOnly Property KeyCodFisColumn() As DataColumn
            Get
                Return dcKeyCodFis
            End Get
        End Property

        Public ReadOnly Property NumArcColumn() As DataColumn
            Get
                Return dcNumArc
            End Get
        End Property

        Public ReadOnly Property RettificaColumn() As DataColumn
            Get
                Return dcRettifica
            End Get
        End Property

        Public ReadOnly Property IntegratColumn() As DataColumn
            Get
                Return dcIntegrat
            End Get
        End Property

        Public ReadOnly Property CodAnagColumn() As DataColumn
            Get
                Return dcCodAnag
            End Get
        End Property

        Public ReadOnly Property PronStaColumn() As DataColumn
            Get
                Return dcPronSta
            End Get
        End Property

        Public ReadOnly Property TipoDichColumn() As DataColumn
            Get
                Return dcTipoDich
            End Get
        End Property

        Public ReadOnly Property CompRedditiColumn() As DataColumn
            Get
                Return dcCompRedditi
            End Get
        End Property

        Public ReadOnly Property DatCtrlColumn() As DataColumn
            Get
                Return dcDatCtrl
            End Get
        End Property

        Public ReadOnly Property OraCtrlColumn() As DataColumn
            Get
                Return dcOraCtrl
            End Get
        End Property

        Public ReadOnly Property Data_StaColumn() As DataColumn
            Get
                Return dcData_Sta
            End Get
        End Property

        Public ReadOnly Property Ora_StaColumn() As DataColumn
            Get
                Return dcOra_Sta
            End Get
        End Property

        Public ReadOnly Property DatVarFornColumn() As DataColumn
            Get
                Return dcDatVarForn
            End Get
        End Property

        Public ReadOnly Property OraVarFornColumn() As DataColumn
            Get
                Return dcOraVarForn
            End Get
        End Property

        Public ReadOnly Property GiaScarColumn() As DataColumn
            Get
                Return dcGiaScar
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                Return dcSys_ProcessId
            End Get
        End Property

        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                Return dcSys_UserNumber
            End Get
        End Property

        ''' <summary>
        ''' Equals Rows.Count, which includes rows marked as deleted until their changes are
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Zero-based typed indexer. An index outside 0 to Count - 1 throws from the Rows
        ''' collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_101Row
            Get
                Return CType(Rows(index), _740_101Row)
            End Get
        End Property
#End Region

#Region "Clone"

        ''' <summary>
        ''' The base Clone copies the schema into a new instance of this type. InitVars then rebinds
        ''' the column fields to the clone's own columns, so the clone's rows do not reach into this
        ''' table's columns.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _740_101DataTable = CType(MyBase.Clone, _740_101DataTable)
            cln.InitVars()
            Return cln
        End Function

#End Region

#Region " Shared Functions "

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast holds. The row stays detached until
        ''' it is passed to Add_740_101Row.
        ''' </summary>
        Public Function New_740_101Row() As _740_101Row
            Return CType(NewRow(), _740_101Row)
        End Function

        Public Sub Remove_740_101Row(ByVal row As _740_101Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the primary key. A row whose five key values match an existing row raises
        ''' a ConstraintException.
        ''' </summary>
        Public Sub Add_740_101Row(ByVal row As _740_101Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' For Each over the table yields each row as Object; every one of them is a _740_101Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Factory hook that makes every row this table creates a _740_101Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_101Row(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which row type to use when it builds typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_101Row)
        End Function

        ''' <summary>
        ''' Values must follow the primary-key column order: KeyDic, NumArc, Sys_Identity,
        ''' Sys_ProcessId, Sys_UserNumber. Returns Nothing when no row matches. KeyRagSoc and
        ''' KeyCodFis play no part in the lookup.
        ''' </summary>
        Public Function FindByKey(ByVal KeyDic As String, ByVal NumArc As String, ByVal Sys_Identity As Int32, ByVal Sys_ProcessId As Int32, ByVal Sys_UserNumber As Int32) As _740_101Row
            Return CType(Rows.Find(New Object() {KeyDic, NumArc, Sys_Identity, Sys_ProcessId, Sys_UserNumber}), _740_101Row)
        End Function

#End Region

    End Class

        ''' <summary>
        ''' Typed row: each property reads or writes one column of its own table through base-class
        ''' helpers, finding the column through the owning table's cached column fields.
        ''' </summary>
        <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_101Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' Owning table, fixed when the row is built. Every property goes through it to locate its
        ''' column.
        ''' </summary>
        Private dt740_101 As _740_101DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The DataRowBuilder supplies Table, so the cast holds for rows that _740_101DataTable
            ' creates.
            Me.dt740_101 = CType(Table, _740_101DataTable)
        End Sub

        ''' <summary>
        ''' The getter passes the cell value and the column name to GetFieldString. The setter
        ''' passes the current cell value, the new value and the column name to SetField. All the
        ''' properties below follow this pattern.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_101.FLAGColumn), dt740_101.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_101.FLAGColumn), Value, dt740_101.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_101.DatVarColumn), dt740_101.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_101.DatVarColumn), Value, dt740_101.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_101.OraVarColumn), dt740_101.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_101.OraVarColumn), Value, dt740_101.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_101.FlagEditColumn), dt740_101.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_101.FlagEditColumn), Value, dt740_101.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property KeyDic() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_101.KeyDicColumn), dt740_101.KeyDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_101.KeyDicColumn), Value, dt740_101.KeyDicColumn.ColumnName)
            End Set
        End Property

        Public Property KeyRagSoc() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_101.KeyRagSocColumn), dt740_101.KeyRagSocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_101.KeyRagSocColumn), Value, dt740_101.KeyRagSocColumn.ColumnName)
            End Set
        End Property

        Public Property KeyCodFis() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_101.KeyCodFisColumn), dt740_101.KeyCodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_101.KeyCodFisColumn), Value, dt740_101.KeyCodFisColumn.ColumnName)
            End Set
        End Property

        Public Property NumArc() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_101.NumArcColumn), dt740_101.NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_101.NumArcColumn), Value, dt740_101.NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Rettifica() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_101.RettificaColumn), dt740_101.RettificaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_101.RettificaColumn), Value, dt740_101.RettificaColumn.ColumnName)
            End Set
        End Property

        Public Property Integrat() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_101.IntegratColumn), dt740_101.IntegratColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_101.IntegratColumn), Value, dt740_101.IntegratColumn.ColumnName)
            End Set
        End Property

        Public Property CodAnag() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_101.CodAnagColumn), dt740_101.CodAnagColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_101.CodAnagColumn), Value, dt740_101.CodAnagColumn.ColumnName)
            End Set
        End Property

        Public Property PronSta() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_101.PronStaColumn), dt740_101.PronStaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_101.PronStaColumn), Value, dt740_101.PronStaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Uses GetFieldShort to match the Int16 type of the TipoDich column.
        ''' </summary>
        Public Property TipoDich() As Int16
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_101.TipoDichColumn), dt740_101.TipoDichColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                MyBase.SetField(MyBase.Item(dt740_101.TipoDichColumn), Value, dt740_101.TipoDichColumn.ColumnName)
            End Set
        End Property

        Public Property CompRedditi() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_101.CompRedditiColumn), dt740_101.CompRedditiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_101.CompRedditiColumn), Value, dt740_101.CompRedditiColumn.ColumnName)
            End Set
        End Property

        Public Property DatCtrl() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_101.DatCtrlColumn), dt740_101.DatCtrlColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_101.DatCtrlColumn), Value, dt740_101.DatCtrlColumn.ColumnName)
            End Set
        End Property

        Public Property OraCtrl() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_101.OraCtrlColumn), dt740_101.OraCtrlColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_101.OraCtrlColumn), Value, dt740_101.OraCtrlColumn.ColumnName)
            End Set
        End Property

        Public Property Data_Sta() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_101.Data_StaColumn), dt740_101.Data_StaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_101.Data_StaColumn), Value, dt740_101.Data_StaColumn.ColumnName)
            End Set
        End Property

        Public Property Ora_Sta() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_101.Ora_StaColumn), dt740_101.Ora_StaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_101.Ora_StaColumn), Value, dt740_101.Ora_StaColumn.ColumnName)
            End Set
        End Property

        Public Property DatVarForn() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_101.DatVarFornColumn), dt740_101.DatVarFornColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_101.DatVarFornColumn), Value, dt740_101.DatVarFornColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarForn() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_101.OraVarFornColumn), dt740_101.OraVarFornColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_101.OraVarFornColumn), Value, dt740_101.OraVarFornColumn.ColumnName)
            End Set
        End Property

        Public Property GiaScar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_101.GiaScarColumn), dt740_101.GiaScarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_101.GiaScarColumn), Value, dt740_101.GiaScarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Int32 columns read through GetFieldInt. Sys_Identity is normally filled by
        ''' auto-increment, and any value set here must still keep the five-column key unique.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(MyBase.Item(dt740_101.Sys_IdentityColumn), dt740_101.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(MyBase.Item(dt740_101.Sys_IdentityColumn), Value, dt740_101.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_ProcessId and Sys_UserNumber are also key columns, so changing either one on a row
        ''' in the table is checked against the unique constraint.
        ''' </summary>
        Public Property Sys_ProcessId() As Integer
            Get
                Return MyBase.GetFieldInt(MyBase.Item(dt740_101.Sys_ProcessIdColumn), dt740_101.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(MyBase.Item(dt740_101.Sys_ProcessIdColumn), Value, dt740_101.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_UserNumber() As Integer
            Get
                Return MyBase.GetFieldInt(MyBase.Item(dt740_101.Sys_UserNumberColumn), dt740_101.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(MyBase.Item(dt740_101.Sys_UserNumberColumn), Value, dt740_101.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property


    End Class
End Class
