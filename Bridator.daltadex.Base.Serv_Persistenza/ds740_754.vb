' Defines a typed DataSet that holds one table named "740_754", plus the typed table and row
' classes that go with it. A new dataset builds the table in code through InitClass. When
' deserialized, the dataset rebuilds the table from the XML schema stored in the serialization
' info, then calls InitVars to rebind its cached references. The table defines sixteen columns
' with length limits, an auto-increment identity and a five-column unique key, and it caches each
' column in a field. Rows read and write values only through those cached fields, so InitVars must
' run whenever columns come from a schema or a clone rather than from InitClass.
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Collections
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Xml

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_754
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    ''' <summary>
    ''' Cached reference to the dataset's single table. InitClass sets it for a new dataset, and
    ''' InitVars sets it after deserialization or cloning; the _740_754 property returns it.
    ''' </summary>
    Private dt740_754 As _740_754DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. It reads the schema string saved under "XmlSchema" and, if one
    ''' is present, recreates the table from it; otherwise it falls back to the same setup as the
    ''' parameterless constructor. GetSerializationData runs in both branches, after the table
    ''' exists.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If (Not (strSchema) Is Nothing) Then
            ' A temporary DataSet parses the schema so that its name, its constraint setting and
            ' its table structure can be copied into this instance.
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("740_754")) Is Nothing) Then
                ' The constructor used here passes only the table name on and skips InitClass, so
                ' this table starts without columns; the Merge below is what supplies them.
                Me.Tables.Add(New _740_754DataTable(ds.Tables("740_754")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets the merge add the schema's columns to the typed table
            ' that is already in Tables, since that table was added empty.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' This call must come after the Merge. InitVars looks columns up by name, and before
            ' the merge they do not exist, so every cached column field would end up Nothing.
            Me.InitVars()
        Else
            ' No schema was saved, so the table is built from the column definitions in code.
            Me.InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Points dt740_754 at the table named "740_754", then rebinds that table's column fields. If
    ''' no such table exists, the field becomes Nothing and the column rebinding is skipped.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt740_754 = CType(Me.Tables("740_754"), _740_754DataTable)
        If Not Me.dt740_754 Is Nothing Then Me.dt740_754.InitVars()
    End Sub

    ''' <summary>
    ''' Names the dataset, turns on constraint checking so the table's unique key is enforced, and
    ''' adds a new typed table whose constructor defines all the columns.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_754"
        Me.EnforceConstraints = True
        Me.dt740_754 = New _740_754DataTable()
        Me.Tables.Add(Me.dt740_754)
    End Sub

    ''' <summary>
    ''' Tables and relations are never reported as needing serialization; the table is rebuilt by
    ''' InitClass or from the saved schema instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans Tables for a table whose runtime type equals objtype exactly, so a base type does not
    ''' match. For example, GetType(_740_754DataTable) returns this table, while
    ''' GetType(DataTableBase) returns Nothing. Nothing is also returned when no table matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Serv_DefBase.DataTableBase
        Dim MyTab As DataTable
        For Each MyTab In Me.Tables
            If System.Object.Equals(MyTab.GetType, objtype) Then
                Return DirectCast(MyTab, Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field, which is Nothing if a deserialized schema contained no table named
    ''' "740_754".
    ''' </summary>
    Public ReadOnly Property _740_754() As _740_754DataTable
        Get
            Return Me.dt740_754
        End Get
    End Property

    ''' <summary>
    ''' InitVars looks up the table by name in the copy, so that the clone's dt740_754 and its
    ''' column fields refer to the copy's own table and columns.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim MyClone As ds740_754 = CType(MyBase.Clone, ds740_754)
        MyClone.InitVars()
        Return MyClone
    End Function

    ''' <summary>
    ''' Typed table for "740_754". Columns are defined once in InitClass and cached in fields, and
    ''' the row class reads those same fields to get and set values.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_754DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Cached columns. InitClass fills them when the table is built in code, and InitVars fills
        ''' them when the columns come from a schema or a clone; every Column property and every row
        ''' property reads them.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcCheckRigo As DataColumn
        Private dcDescrizione As DataColumn
        Private dcImporto As DataColumn
        Private dcProvenienza As DataColumn
        Private dcConto As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Defines all the columns first, then assigns the fixed settings inherited from
        ''' DataTableBase.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_754")
            InitClass()
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub
        ''' <summary>
        ''' Takes only the given table's name and assigns the same settings as the other
        ''' constructor. No columns are created, and the column fields stay Nothing until InitVars
        ''' runs, as it does after the dataset's merge.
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
        ''' Looks each column up by its name. A column renamed in InitClass must be renamed here
        ''' too, or its field stays Nothing and the matching row property cannot reach its cell.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
            Me.dcCheckRigo = MyBase.Columns("CheckRigo")
            Me.dcDescrizione = MyBase.Columns("Descrizione")
            Me.dcImporto = MyBase.Columns("Importo")
            Me.dcProvenienza = MyBase.Columns("Provenienza")
            Me.dcConto = MyBase.Columns("Conto")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' The order of the Add calls fixes each column's ordinal position. String columns get a
        ''' MaxLength, so a longer value is rejected when it is assigned to the row.
        ''' </summary>
        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)

            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)

            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)

            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)

            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The four Chiave columns carry the extended property "PK" set to True. Sys_NumArc is
            ' also part of the unique key below but gets no such mark.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)

            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)

            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)

            Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)

            Me.dcCheckRigo = New DataColumn("CheckRigo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCheckRigo.MaxLength = 1
            MyBase.Columns.Add(dcCheckRigo)

            Me.dcDescrizione = New DataColumn("Descrizione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDescrizione.MaxLength = 95
            MyBase.Columns.Add(dcDescrizione)

            ' Importo is the only Decimal column. It has no length limit and accepts DBNull.
            Me.dcImporto = New DataColumn("Importo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImporto)

            Me.dcProvenienza = New DataColumn("Provenienza", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcProvenienza.MaxLength = 30
            MyBase.Columns.Add(dcProvenienza)

            Me.dcConto = New DataColumn("Conto", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcConto.MaxLength = 10
            MyBase.Columns.Add(dcConto)

            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)

            ' The table fills this column itself with 1, 2, 3 and so on for rows created in
            ' memory, and it refuses DBNull.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            ' This column refuses DBNull and has no default value, so each new row must be given a
            ' value before it is added to the table.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            ' The final True makes these five columns the primary key, in this order. Adding a
            ' second row with the same five values, for example "A","B","C","D","E" twice, throws
            ' a ConstraintException.
            Dim Chiaveprinc As UniqueConstraint = New UniqueConstraint("Uqc740_754", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, True)
            MyBase.Constraints.Add(Chiaveprinc)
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
        Public ReadOnly Property CheckRigoColumn() As DataColumn
            Get
                Return Me.dcCheckRigo
            End Get
        End Property
        Public ReadOnly Property DescrizioneColumn() As DataColumn
            Get
                Return Me.dcDescrizione
            End Get
        End Property
        Public ReadOnly Property ImportoColumn() As DataColumn
            Get
                Return Me.dcImporto
            End Get
        End Property
        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return Me.dcProvenienza
            End Get
        End Property
        Public ReadOnly Property ContoColumn() As DataColumn
            Get
                Return Me.dcConto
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
        ''' The count includes rows in the Deleted state until AcceptChanges removes them.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the given index to the typed row; an index outside 0 to Count-1 makes
        ''' Rows throw.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_754Row
            Get
                Return CType(Rows(index), _740_754Row)
            End Get
        End Property

        ''' <summary>
        ''' InitVars rebinds the copy's column fields by name, so rows of the copy use the copy's
        ''' own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim MyClone As _740_754DataTable = CType(MyBase.Clone, _740_754DataTable)
            MyClone.InitVars()
            Return MyClone
        End Function

        ''' <summary>
        ''' NewRow creates the row through NewRowFromBuilder, so the result is a _740_754Row that is
        ''' not yet part of Rows.
        ''' </summary>
        Public Function New_740_754Row() As _740_754Row
            Return CType(Me.NewRow, _740_754Row)
        End Function


        ''' <summary>
        ''' Rows.Remove discards the row outright rather than marking it Deleted, so the removal is
        ''' not kept as a pending change.
        ''' </summary>
        Public Sub Remove_740_754Row(ByVal row As _740_754Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding a row checks the unique key and the non-null Sys_NumDic. If either check fails,
        ''' an exception is thrown and the row is not added.
        ''' </summary>
        Public Sub Add_740_754Row(ByVal row As _740_754Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Yields untyped DataRow items, so callers must cast each item to _740_754Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' NewRow and row loading both create rows through this method, which is why every row this
        ''' table holds is a _740_754Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_754Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_754Row)
        End Function


        ''' <summary>
        ''' Rows.Find searches the table's primary key, which InitClass sets to these five columns,
        ''' so the values must be passed in the same order; it returns Nothing when no row matches.
        ''' For example, FindByKey(a, b, c, d, e) matches only the row with ChiavePadreDic=a,
        ''' ChiavePadreCustom=b, ChiaveCustom=c, ChiaveMov=d and Sys_NumArc=e.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_754Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_754Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row. Each property locates its cell through the owning table's cached column and
    ''' passes that cell, together with the column name, to helpers inherited from DataRowBase.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_754Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The owning table, captured once at construction; every property accessor reaches its
        ''' column through it.
        ''' </summary>
        Private dt740_754 As _740_754DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The base constructor has already attached the row to its table, so this cast yields
            ' the typed owner.
            Me.dt740_754 = CType(Me.Table, _740_754DataTable)
        End Sub

        ''' <summary>
        ''' The getter passes the current cell value and the column name to GetFieldString. The
        ''' setter passes the current cell value, the new value and the column name to SetField. The
        ''' other properties follow the same pattern, each using the helper that matches its column
        ''' type.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_754.FLAGColumn), Me.dt740_754.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_754.FLAGColumn), Value, Me.dt740_754.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_754.DatVarColumn), Me.dt740_754.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_754.DatVarColumn), Value, Me.dt740_754.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_754.OraVarColumn), Me.dt740_754.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_754.OraVarColumn), Value, Me.dt740_754.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_754.FlagEditColumn), Me.dt740_754.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_754.FlagEditColumn), Value, Me.dt740_754.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_754.ChiavePadreDicColumn), Me.dt740_754.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_754.ChiavePadreDicColumn), Value, Me.dt740_754.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_754.ChiavePadreCustomColumn), Me.dt740_754.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_754.ChiavePadreCustomColumn), Value, Me.dt740_754.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_754.ChiaveCustomColumn), Me.dt740_754.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_754.ChiaveCustomColumn), Value, Me.dt740_754.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveMov() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_754.ChiaveMovColumn), Me.dt740_754.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_754.ChiaveMovColumn), Value, Me.dt740_754.ChiaveMovColumn.ColumnName)
            End Set
        End Property
        Public Property CheckRigo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_754.CheckRigoColumn), Me.dt740_754.CheckRigoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_754.CheckRigoColumn), Value, Me.dt740_754.CheckRigoColumn.ColumnName)
            End Set
        End Property
        Public Property Descrizione() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_754.DescrizioneColumn), Me.dt740_754.DescrizioneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_754.DescrizioneColumn), Value, Me.dt740_754.DescrizioneColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This form passes False as the third argument of GetFieldDec; the overload below lets the
        ''' caller choose that value.
        ''' </summary>
        Public Property Importo() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_754.ImportoColumn), Me.dt740_754.ImportoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt740_754.ImportoColumn), Value, Me.dt740_754.ImportoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A read-only overload, distinguished by its Boolean argument, which is forwarded
        ''' unchanged to GetFieldDec.
        ''' </summary>
        Public ReadOnly Property Importo(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_754.ImportoColumn), Me.dt740_754.ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Provenienza() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_754.ProvenienzaColumn), Me.dt740_754.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_754.ProvenienzaColumn), Value, Me.dt740_754.ProvenienzaColumn.ColumnName)
            End Set
        End Property
        Public Property Conto() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_754.ContoColumn), Me.dt740_754.ContoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_754.ContoColumn), Value, Me.dt740_754.ContoColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_754.Sys_NumArcColumn), Me.dt740_754.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt740_754.Sys_NumArcColumn), Value, Me.dt740_754.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Setting this property overwrites the value that auto-increment assigned. The column has
        ''' no unique constraint, so duplicate values are accepted.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_754.Sys_IdentityColumn), Me.dt740_754.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(Me.dt740_754.Sys_IdentityColumn), Value, Me.dt740_754.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Must be set on each new row before the row is added, because the column refuses DBNull.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt740_754.Sys_NumDicColumn), Me.dt740_754.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(Me.dt740_754.Sys_NumDicColumn), Value, Me.dt740_754.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
