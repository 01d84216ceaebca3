' Defines a typed ADO.NET DataSet holding one table named "740_033", together with a typed table
' class that builds its columns and key and a typed row class that reads and writes each field
' through base-class helpers. A new instance builds the table through InitClass. A deserialized
' instance rebuilds it from the XML schema string in the serialization data, then binds the cached
' column references through InitVars. The dataset, table and row all reach the data through these
' cached table and column fields, so any path that replaces the table, such as deserialization or
' Clone, must call InitVars afterwards or the typed accessors point at the wrong objects.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System
Imports System.Collections
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_033
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the single typed table. It is set by InitClass on construction and by
    ''' InitVars after deserialization or cloning, and is Nothing if no table named "740_033"
    ''' exists.
    ''' </summary>
    Private dt740_033 As _740_033DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. The table structure comes from the "XmlSchema" entry rather
    ''' than from InitClass, so a stream without that entry falls back to building a fresh, empty
    ''' table.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        If strSchema IsNot Nothing Then
            ' A throwaway DataSet is used only to parse the schema. Its tables and settings are
            ' then copied into this instance.
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))

            ' The typed table is added before Merge so that Merge fills this typed instance by
            ' name. Without it, Merge would create a plain DataTable that the typed property and
            ' the casts in InitVars cannot use.
            If ds.Tables("740_033") IsNot Nothing Then
                Me.Tables.Add(New _740_033DataTable(ds.Tables("740_033")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add brings the schema's columns and constraints into the typed
            ' table, because the DataTable-based constructor it was created with adds no columns
            ' of its own.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must run after Merge, since the columns InitVars looks up by name exist only once
            ' Merge has added them.
            Me.InitVars()
        Else
            Me.InitClass()
        End If

        ' Runs on both branches, after the table exists, so whatever the base class reads from the
        ' stream finds the table in place.
        GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Re-points the cached table field at whatever table named "740_033" the Tables collection now
    ''' holds. If there is none, the field becomes Nothing and the column binding is skipped instead
    ''' of failing.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt740_033 = CType(Tables("740_033"), _740_033DataTable)
        If dt740_033 IsNot Nothing Then dt740_033.InitVars()
    End Sub

    ''' <summary>
    ''' Normal construction path. It creates the typed table, whose own constructor builds every
    ''' column and the primary key, and registers it under the dataset name "ds740_033".
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_033"
        Me.EnforceConstraints = True

        Me.dt740_033 = New _740_033DataTable()
        Me.Tables.Add(dt740_033)
    End Sub

    ''' <summary>
    ''' Returning False reports that the Tables collection needs no separate persistence. The table
    ''' is always rebuilt by InitClass or from the schema string instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Compares exact runtime types, so a subclass of objtype does not match. It returns the first
    ''' match in Tables order, or Nothing when no table has that type.
    ''' </summary>
    Public Overloads Function GetTabellaByType(objtype As Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Me.Tables
            If dt.GetType.Equals(objtype) Then
                Return dt
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _740_033() As _740_033DataTable
        Get
            Return Me.dt740_033
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies structure but not data. InitVars then binds the clone's cached table
    ''' and column fields to the clone's own table, so its typed properties never touch the source
    ''' dataset.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_033 = CType(MyBase.Clone, ds740_033)
        cln.InitVars()

        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_033DataTable
        Inherits DataTableBase
        Implements IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCodFis As DataColumn
        Private dcCognome As DataColumn
        Private dcNome As DataColumn
        Private dcCodCom As DataColumn
        Private dcComNas As DataColumn
        Private dcProNas As DataColumn
        Private dcDatNas As DataColumn
        Private dcTipoFam As DataColumn
        Private dcRevOpz As DataColumn
        Private dcCodEstC1 As DataColumn
        Private dcCodEstC2 As DataColumn
        Private dcCodEstC3 As DataColumn
        Private dcCodEstC4 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Builds the full column set through InitClass, then assigns the fixed base settings.
        ''' These assignments repeat those in the other constructor and the two must be kept in
        ''' step.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_033")
            Me.InitClass()
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Takes only the name from the given table and adds no columns. The caller must merge the
        ''' columns in and then call InitVars, as the dataset's deserialization constructor does.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Binds each cached field by column name. A column missing from a deserialized schema
        ''' leaves its field Nothing, and the matching typed property then fails when it is used.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = Columns("FLAG")
            Me.dcDatVar = Columns("DatVar")
            Me.dcOraVar = Columns("OraVar")
            Me.dcFlagEdit = Columns("FlagEdit")
            Me.dcChiavePadreDic = Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = Columns("ChiaveCustom")
            Me.dcCodFis = Columns("CodFis")
            Me.dcCognome = Columns("Cognome")
            Me.dcNome = Columns("Nome")
            Me.dcCodCom = Columns("CodCom")
            Me.dcComNas = Columns("ComNas")
            Me.dcProNas = Columns("ProNas")
            Me.dcDatNas = Columns("DatNas")
            Me.dcTipoFam = Columns("TipoFam")
            Me.dcRevOpz = Columns("RevOpz")
            Me.dcCodEstC1 = Columns("CodEstC1")
            Me.dcCodEstC2 = Columns("CodEstC2")
            Me.dcCodEstC3 = Columns("CodEstC3")
            Me.dcCodEstC4 = Columns("CodEstC4")
            Me.dcSys_NumArc = Columns("Sys_NumArc")
            Me.dcSys_Identity = Columns("Sys_Identity")
            Me.dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Column order and types here define the table. For string columns, MaxLength makes
        ''' ADO.NET reject longer values with an ArgumentException, so a 17-character value assigned
        ''' to CodFis, whose limit is 16, throws.
        ''' </summary>
        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property is metadata attached only to these three key columns. The
            ' actual primary key built below also includes Sys_NumArc and Sys_Identity.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(Me.dcChiaveCustom)
            Me.dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFis.MaxLength = 16
            Columns.Add(Me.dcCodFis)
            Me.dcCognome = New DataColumn("Cognome", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCognome.MaxLength = 24
            Columns.Add(Me.dcCognome)
            Me.dcNome = New DataColumn("Nome", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNome.MaxLength = 20
            Columns.Add(Me.dcNome)
            Me.dcCodCom = New DataColumn("CodCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodCom.MaxLength = 4
            Columns.Add(Me.dcCodCom)
            Me.dcComNas = New DataColumn("ComNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComNas.MaxLength = 28
            Columns.Add(Me.dcComNas)
            Me.dcProNas = New DataColumn("ProNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcProNas.MaxLength = 2
            Columns.Add(Me.dcProNas)
            Me.dcDatNas = New DataColumn("DatNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatNas.MaxLength = 8
            Columns.Add(Me.dcDatNas)
            ' TipoFam is the only Int16 column. Its allowed values are enforced in the row setter,
            ' not by the column itself.
            Me.dcTipoFam = New DataColumn("TipoFam", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(Me.dcTipoFam)
            Me.dcRevOpz = New DataColumn("RevOpz", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRevOpz.MaxLength = 1
            Columns.Add(Me.dcRevOpz)
            Me.dcCodEstC1 = New DataColumn("CodEstC1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodEstC1.MaxLength = 3
            Columns.Add(Me.dcCodEstC1)
            Me.dcCodEstC2 = New DataColumn("CodEstC2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodEstC2.MaxLength = 3
            Columns.Add(Me.dcCodEstC2)
            Me.dcCodEstC3 = New DataColumn("CodEstC3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodEstC3.MaxLength = 3
            Columns.Add(Me.dcCodEstC3)
            Me.dcCodEstC4 = New DataColumn("CodEstC4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodEstC4.MaxLength = 3
            Columns.Add(Me.dcCodEstC4)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Columns.Add(Me.dcSys_NumArc)
            ' Sys_Identity numbers new rows locally. With seed 1 and step 1, the first row added
            ' gets 1 and the next gets 2, which keeps the composite key unique even when the other
            ' four key parts repeat.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Non-nullable with no default, so a row added to the table without a value for
            ' Sys_NumDic is rejected by ADO.NET with a NoNullAllowedException.
            Me.dcSys_NumDic.AllowDBNull = False
            Columns.Add(Me.dcSys_NumDic)
            ' Passing True makes this unique constraint the table's PrimaryKey, in this column
            ' order. FindByKey depends on that order, and inserting a duplicate five-part key
            ' fails once the row joins the table.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_033", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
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

        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return Me.dcCodFis
            End Get
        End Property

        Public ReadOnly Property CognomeColumn() As DataColumn
            Get
                Return Me.dcCognome
            End Get
        End Property

        Public ReadOnly Property NomeColumn() As DataColumn
            Get
                Return Me.dcNome
            End Get
        End Property

        Public ReadOnly Property CodComColumn() As DataColumn
            Get
                Return Me.dcCodCom
            End Get
        End Property

        Public ReadOnly Property ComNasColumn() As DataColumn
            Get
                Return Me.dcComNas
            End Get
        End Property

        Public ReadOnly Property ProNasColumn() As DataColumn
            Get
                Return Me.dcProNas
            End Get
        End Property

        Public ReadOnly Property DatNasColumn() As DataColumn
            Get
                Return Me.dcDatNas
            End Get
        End Property

        Public ReadOnly Property TipoFamColumn() As DataColumn
            Get
                Return Me.dcTipoFam
            End Get
        End Property

        Public ReadOnly Property RevOpzColumn() As DataColumn
            Get
                Return Me.dcRevOpz
            End Get
        End Property

        Public ReadOnly Property CodEstC1Column() As DataColumn
            Get
                Return Me.dcCodEstC1
            End Get
        End Property

        Public ReadOnly Property CodEstC2Column() As DataColumn
            Get
                Return Me.dcCodEstC2
            End Get
        End Property

        Public ReadOnly Property CodEstC3Column() As DataColumn
            Get
                Return Me.dcCodEstC3
            End Get
        End Property

        Public ReadOnly Property CodEstC4Column() As DataColumn
            Get
                Return Me.dcCodEstC4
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
        ''' Counts every row in the Rows collection, including rows whose state is Deleted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer over Rows. An index outside 0 to Count - 1 throws, as the underlying
        ''' DataRowCollection does.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_033Row
            Get
                Return CType(Me.Rows(index), _740_033Row)
            End Get
        End Property

        ''' <summary>
        ''' Same reason as the dataset's Clone: the base copy must have its cached column fields
        ''' rebound to its own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim dt As _740_033DataTable = CType(MyBase.Clone, _740_033DataTable)
            dt.InitVars()
            Return dt
        End Function

        ''' <summary>
        ''' Returns a detached typed row. It joins the table, and becomes subject to the key and
        ''' null rules, only when passed to Add_740_033Row.
        ''' </summary>
        Public Function New_740_033Row() As _740_033Row
            Return CType(Me.NewRow, _740_033Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once, unlike Delete, which would
        ''' leave it in place with a Deleted state.
        ''' </summary>
        Public Sub Remove_740_033Row(ByVal row As _740_033Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_740_033Row(ByVal row As _740_033Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the underlying DataRow objects. Callers using For Each receive them as Object
        ''' and must cast to _740_033Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' ADO.NET calls this whenever NewRow is used, which is how New_740_033Row and the indexer
        ''' can cast safely to the typed row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_033Row(builder)
        End Function

        ''' <summary>
        ''' Gives ADO.NET the typed row class for the row arrays it creates internally.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_033Row)
        End Function

        ''' <summary>
        ''' The values must be given in the PrimaryKey order set by the constraint in InitClass. It
        ''' returns Nothing when no row matches, and Rows.Find throws if the table has no primary
        ''' key at all.
        ''' </summary>
        Public Function FindByKey(ChiavePadreDic As String, ChiavePadreCustom As String, ChiaveCustom As String, Sys_NumArc As String, Sys_Identity As Integer) As _740_033Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_033Row)
        End Function
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_033Row
        Inherits DataRowBase

        ''' <summary>
        ''' Cached cast of the owning table, taken once in the constructor so each property reaches
        ''' the typed column fields directly.
        ''' </summary>
        Private dt740_033 As _740_033DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The builder has already attached the row to its table, so Me.Table is set by the
            ' time this cast runs.
            Me.dt740_033 = CType(Me.Table, _740_033DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_033.FLAGColumn), Me.dt740_033.FLAGColumn.ColumnName)
            End Get
            Set
                SetField(Of String)(MyBase.Item(Me.dt740_033.FLAGColumn), Value, Me.dt740_033.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_033.DatVarColumn), Me.dt740_033.DatVarColumn.ColumnName)
            End Get
            Set
                SetField(Of String)(MyBase.Item(Me.dt740_033.DatVarColumn), Value, Me.dt740_033.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_033.OraVarColumn), Me.dt740_033.OraVarColumn.ColumnName)
            End Get
            Set
                SetField(Of String)(MyBase.Item(Me.dt740_033.OraVarColumn), Value, Me.dt740_033.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_033.FlagEditColumn), Me.dt740_033.FlagEditColumn.ColumnName)
            End Get
            Set
                SetField(Of String)(MyBase.Item(Me.dt740_033.FlagEditColumn), Value, Me.dt740_033.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_033.ChiavePadreDicColumn), Me.dt740_033.ChiavePadreDicColumn.ColumnName)
            End Get
            Set
                SetField(Of String)(MyBase.Item(Me.dt740_033.ChiavePadreDicColumn), Value, Me.dt740_033.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_033.ChiavePadreCustomColumn), Me.dt740_033.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set
                SetField(Of String)(MyBase.Item(Me.dt740_033.ChiavePadreCustomColumn), Value, Me.dt740_033.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_033.ChiaveCustomColumn), Me.dt740_033.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                SetField(Of String)(MyBase.Item(Me.dt740_033.ChiaveCustomColumn), Value, Me.dt740_033.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property CodFis() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_033.CodFisColumn), Me.dt740_033.CodFisColumn.ColumnName)
            End Get
            Set
                SetField(Of String)(MyBase.Item(Me.dt740_033.CodFisColumn), Value, Me.dt740_033.CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property Cognome() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_033.CognomeColumn), Me.dt740_033.CognomeColumn.ColumnName)
            End Get
            Set
                SetField(Of String)(MyBase.Item(Me.dt740_033.CognomeColumn), Value, Me.dt740_033.CognomeColumn.ColumnName)
            End Set
        End Property

        Public Property Nome() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_033.NomeColumn), Me.dt740_033.NomeColumn.ColumnName)
            End Get
            Set
                SetField(Of String)(MyBase.Item(Me.dt740_033.NomeColumn), Value, Me.dt740_033.NomeColumn.ColumnName)
            End Set
        End Property

        Public Property CodCom() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_033.CodComColumn), Me.dt740_033.CodComColumn.ColumnName)
            End Get
            Set
                SetField(Of String)(MyBase.Item(Me.dt740_033.CodComColumn), Value, Me.dt740_033.CodComColumn.ColumnName)
            End Set
        End Property

        Public Property ComNas() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_033.ComNasColumn), Me.dt740_033.ComNasColumn.ColumnName)
            End Get
            Set
                SetField(Of String)(MyBase.Item(Me.dt740_033.ComNasColumn), Value, Me.dt740_033.ComNasColumn.ColumnName)
            End Set
        End Property

        Public Property ProNas() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_033.ProNasColumn), Me.dt740_033.ProNasColumn.ColumnName)
            End Get
            Set
                SetField(Of String)(MyBase.Item(Me.dt740_033.ProNasColumn), Value, Me.dt740_033.ProNasColumn.ColumnName)
            End Set
        End Property

        Public Property DatNas() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_033.DatNasColumn), Me.dt740_033.DatNasColumn.ColumnName)
            End Get
            Set
                SetField(Of String)(MyBase.Item(Me.dt740_033.DatNasColumn), Value, Me.dt740_033.DatNasColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Getter reads through the Short helper, matching the Int16 column type, while the setter
        ''' filters values before storing.
        ''' </summary>
        Public Property TipoFam() As Short
            Get
                Return GetFieldShort(MyBase.Item(Me.dt740_033.TipoFamColumn), Me.dt740_033.TipoFamColumn.ColumnName)
            End Get
            Set
                ' The check is a substring test on the pipe-separated text, which in effect lets
                ' through only the single digits 0 to 8. For example, 5 gives "5" and passes,
                ' while 12 gives "12", which the text does not contain, and -1 gives "-1", so both
                ' are rejected.
                If ("0|1|2|3|4|5|6|7|8").Contains(Value.ToString) Then
                    SetField(Of Short)(MyBase.Item(Me.dt740_033.TipoFamColumn), Value, Me.dt740_033.TipoFamColumn.ColumnName)
                Else
                    ' A rejected value only shows a message box and leaves the stored field
                    ' unchanged. No exception is raised, so calling code cannot detect the refusal
                    ' from the setter itself.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoFam della tabella 740_033", Value.ToString))
                End If
            End Set
        End Property

        Public Property RevOpz() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_033.RevOpzColumn), Me.dt740_033.RevOpzColumn.ColumnName)
            End Get
            Set
                SetField(Of String)(MyBase.Item(Me.dt740_033.RevOpzColumn), Value, Me.dt740_033.RevOpzColumn.ColumnName)
            End Set
        End Property

        Public Property CodEstC1() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_033.CodEstC1Column), Me.dt740_033.CodEstC1Column.ColumnName)
            End Get
            Set
                SetField(Of String)(MyBase.Item(Me.dt740_033.CodEstC1Column), Value, Me.dt740_033.CodEstC1Column.ColumnName)
            End Set
        End Property

        Public Property CodEstC2() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_033.CodEstC2Column), Me.dt740_033.CodEstC2Column.ColumnName)
            End Get
            Set
                SetField(Of String)(MyBase.Item(Me.dt740_033.CodEstC2Column), Value, Me.dt740_033.CodEstC2Column.ColumnName)
            End Set
        End Property

        Public Property CodEstC3() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_033.CodEstC3Column), Me.dt740_033.CodEstC3Column.ColumnName)
            End Get
            Set
                SetField(Of String)(MyBase.Item(Me.dt740_033.CodEstC3Column), Value, Me.dt740_033.CodEstC3Column.ColumnName)
            End Set
        End Property

        Public Property CodEstC4() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_033.CodEstC4Column), Me.dt740_033.CodEstC4Column.ColumnName)
            End Get
            Set
                SetField(Of String)(MyBase.Item(Me.dt740_033.CodEstC4Column), Value, Me.dt740_033.CodEstC4Column.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_033.Sys_NumArcColumn), Me.dt740_033.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                SetField(Of String)(MyBase.Item(Me.dt740_033.Sys_NumArcColumn), Value, Me.dt740_033.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Part of the primary key. Assigning a value overrides the auto-increment number and must
        ''' keep the five-part key unique within the table.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(MyBase.Item(Me.dt740_033.Sys_IdentityColumn), Me.dt740_033.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                SetField(Of Integer)(MyBase.Item(Me.dt740_033.Sys_IdentityColumn), Value, Me.dt740_033.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Declared non-nullable in InitClass, so this property should be set before the row is
        ''' added to the table.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(MyBase.Item(Me.dt740_033.Sys_NumDicColumn), Me.dt740_033.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                SetField(Of Integer)(MyBase.Item(Me.dt740_033.Sys_NumDicColumn), Value, Me.dt740_033.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
