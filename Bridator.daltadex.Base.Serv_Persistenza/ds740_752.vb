' Defines a typed ADO.NET DataSet with one table, 740_752, whose schema is built in code: sixteen
' columns with length limits, an auto-numbered Sys_Identity and a five-column primary key. The
' outer set holds the nested table class in the dt740_752 field, and InitVars must rebind that
' field by name on every path that creates the table without InitClass, namely deserialization and
' cloning. The table class builds or binds its columns and creates typed rows through
' NewRowFromBuilder. The row class reads and writes each field through the DataRowBase helpers,
' using the column objects cached on its owning table.
Imports System
Imports Bridator.Framework.Base.Serv_DefBase
<Serializable(),
DebuggerStepThrough()> _
Public Class ds740_752
    Inherits DataSetBase

    ''' <summary>
    ''' Typed handle to the single table. It is set by InitClass on normal construction and by
    ''' InitVars after deserialization or Clone, and it stays Nothing if the schema being read has
    ''' no 740_752 table.
    ''' </summary>
    Private dt740_752 As _740_752DataTable


#Region " Costruttori "
    ''' <summary>
    ''' The normal path: InitClass builds the schema from scratch, so no InitVars call is needed
    ''' here.
    ''' </summary>
    Public Sub New()
        Me.InitClass()
    End Sub

    'Inserito per supportare la remotizzazione del DataSet
    'Vedi KB: Xml Schema is Lost When a DataSet is Serialized Using the BinaryFormatter or SoapFormatter 
    'http://support.microsoft.com/?scid=kb%3Ben-us%3B829740&x=15&y=13 
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' Reads the schema text stored under "XmlSchema". When it is absent, the constructor falls
        ' back to building the schema in code.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As System.Data.DataSet = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table is added before Merge. Merge then matches it by name and fills it,
            ' rather than adding a plain DataTable that the typed property could not cast.
            If Not (ds.Tables("740_752") Is Nothing) Then
                ' This constructor of the table copies only the name. Columns arrive through the
                ' Merge below with MissingSchemaAction.Add.
                Me.Tables.Add(New _740_752DataTable(ds.Tables("740_752")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Passing False for preserveChanges means the incoming schema is applied as is.
            ' MissingSchemaAction.Add creates in the typed table every column that the schema
            ' defines.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must come after Merge, because before it the columns the typed fields point to do
            ' not exist yet.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' Restores the serialized data into the schema built above, so it has to run last in both
        ' branches.
        Me.GetSerializationData(info, context)
    End Sub
#End Region

    ''' <summary>
    ''' Rebinds the cached table field and its column fields by name. If the table is missing, the
    ''' field becomes Nothing and the column binding is skipped instead of failing.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt740_752 = CType(Me.Tables("740_752"), _740_752DataTable)
        If Not Me.dt740_752 Is Nothing Then
            Me.dt740_752.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds a fresh schema. EnforceConstraints is True, so the unique key on the table is checked
    ''' whenever rows are added or changed.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_752"
        Me.EnforceConstraints = True
        Me.dt740_752 = New _740_752DataTable()
        Me.Tables.Add(Me.dt740_752)
    End Sub

    ''' <summary>
    ''' Returning False keeps the designer-style serializer from writing the Tables collection. The
    ''' table is recreated by the constructors instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function


    ''' <summary>
    ''' No relations are defined, and this keeps the Relations collection from being serialized as
    ''' well.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Compares each table's exact runtime type with objtype using Is, so a table of a derived type
    ''' does not match. Returns Nothing when no table matches, for example when any type other than
    ''' _740_752DataTable is passed.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim objTable As DataTable
        For Each objTable In Me.Tables
            If objTable.GetType Is objtype Then
                Return CType(objTable, DataTableBase)
            End If
        Next
        Return Nothing
    End Function


    ''' <summary>
    ''' Exposes the cached field rather than looking the table up by name. It therefore reflects the
    ''' last InitClass or InitVars call.
    ''' </summary>
    Public ReadOnly Property _740_752() As _740_752DataTable
        Get
            Return Me.dt740_752
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema into a new ds740_752. InitVars then rebinds the clone's
    ''' fields by name, so its typed property points at the clone's own table and not at this one.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_752 = CType(MyBase.Clone, ds740_752)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table. Its column fields give typed access to each column, and its overrides make the
    ''' table produce _740_752Row instances.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _740_752DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' One cached DataColumn per column, set by InitClass or InitVars. The Row properties and
        ''' FindByKey depend on these being bound.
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

#Region " Costruttori "
        ''' <summary>
        ''' Used when the set builds its own schema. InitClass runs before the DataTableBase
        ''' settings are assigned, and these settings are identical in both constructors.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_752")
            Me.InitClass()
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Used during deserialization. The passed table supplies only its name and contributes no
        ''' columns, so the column fields stay Nothing until InitVars runs after the Merge.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

#End Region
        ''' <summary>
        ''' Looks each column up by name. A name absent from the merged schema leaves its field
        ''' Nothing, and the matching row property would then fail when used.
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

        Private Sub InitClass()
            ' String columns get a MaxLength, so assigning a longer value is rejected by the
            ' column, not truncated. For example, a two-character FLAG is rejected because the
            ' limit is 1.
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
            ' Only the four Chiave columns are tagged with the "PK" extended property. The unique
            ' constraint built below also includes Sys_NumArc.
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
            Me.dcCheckRigo = New DataColumn("CheckRigo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCheckRigo.MaxLength = 1
            MyBase.Columns.Add(Me.dcCheckRigo)
            Me.dcDescrizione = New DataColumn("Descrizione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDescrizione.MaxLength = 95
            MyBase.Columns.Add(Me.dcDescrizione)
            ' Importo is the only Decimal column and has no length limit.
            Me.dcImporto = New DataColumn("Importo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImporto)
            Me.dcProvenienza = New DataColumn("Provenienza", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcProvenienza.MaxLength = 30
            MyBase.Columns.Add(Me.dcProvenienza)
            Me.dcConto = New DataColumn("Conto", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcConto.MaxLength = 10
            MyBase.Columns.Add(Me.dcConto)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            ' Seed 1 and step 1 number new rows 1, 2, 3 and so on within this table instance. Rows
            ' merged or loaded with explicit values keep those values.
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' This column has no default, so a row must receive a Sys_NumDic value before it is
            ' added, or adding it fails with a null error.
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' In Visual Basic, pk(4) declares indexes 0 to 4, which is five columns. This order is
            ' also the argument order FindByKey must use.
            Dim pk(4) As DataColumn
            pk(0) = Me.dcChiavePadreDic
            pk(1) = Me.dcChiavePadreCustom
            pk(2) = Me.dcChiaveCustom
            pk(3) = Me.dcChiaveMov
            pk(4) = Me.dcSys_NumArc
            ' The True argument makes this the table's primary key. This enables Rows.Find and
            ' makes all five key columns non-nullable, so two rows may not share the same five
            ' values.
            MyBase.Constraints.Add(New UniqueConstraint("Uqc740_752", pk, True))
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
        ''' Counts every row in the collection, including rows marked Deleted but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the given position. An index outside 0 to Count-1 throws instead of
        ''' returning Nothing.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_752Row
            Get
                Return CType(Me.Rows(index), _740_752Row)
            End Get
        End Property

        ''' <summary>
        ''' Same reason as the set's Clone: the base clone is a new _740_752DataTable whose column
        ''' fields must be rebound by name.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_752DataTable = CType(MyBase.Clone, _740_752DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast always succeeds. The row stays
        ''' detached, and constraints do not apply until Add_740_752Row adds it.
        ''' </summary>
        Public Function New_740_752Row() As _740_752Row
            Return CType(Me.NewRow, _740_752Row)
        End Function

        Public Sub Remove_740_752Row(ByVal row As _740_752Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the primary key and the non-null columns. A duplicate five-part key or a
        ''' missing Sys_NumDic throws here.
        ''' </summary>
        Public Sub Add_740_752Row(ByVal row As _740_752Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the row collection, so each item arrives typed as an object and must be cast
        ''' to _740_752Row by the caller.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' This override is what makes NewRow, Merge and loading create _740_752Row instead of a
        ''' plain DataRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_752Row(builder)
        End Function

        ''' <summary>
        ''' Lets the base table create arrays of the typed row class.
        ''' </summary>
        Protected Overrides Function GetRowType() As Type
            Return GetType(_740_752Row)
        End Function

        ''' <summary>
        ''' Looks up by primary key. The values must follow the pk order set in InitClass:
        ''' ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc. Returns Nothing
        ''' when no row matches.
        ''' </summary>
        Public Overloads Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_752Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_752Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row. Each property passes the current field value and the column name to a DataRowBase
    ''' helper and does no conversion of its own.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _740_752Row
        Inherits DataRowBase

        ''' <summary>
        ''' Caches the owning typed table so each property can reach its column object without a
        ''' lookup by name.
        ''' </summary>
        Private dt740_752 As _740_752DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The builder has already attached the row to its table, so Table is available here
            ' and the cast matches the NewRowFromBuilder override.
            Me.dt740_752 = CType(Me.Table, _740_752DataTable)
        End Sub

        Public Property FLAG() As System.String
            Get
                ' Me(column) reads the current version of the field. The column name is passed
                ' alongside it for the helper's use.
                Return GetFieldString(Me(Me.dt740_752.FLAGColumn), Me.dt740_752.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(Me.dt740_752.FLAGColumn), Value, Me.dt740_752.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As System.String
            Get
                Return GetFieldString(Me(Me.dt740_752.DatVarColumn), Me.dt740_752.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(Me.dt740_752.DatVarColumn), Value, Me.dt740_752.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As System.String
            Get
                Return GetFieldString(Me(Me.dt740_752.OraVarColumn), Me.dt740_752.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(Me.dt740_752.OraVarColumn), Value, Me.dt740_752.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As System.String
            Get
                Return GetFieldString(Me(Me.dt740_752.FlagEditColumn), Me.dt740_752.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(Me.dt740_752.FlagEditColumn), Value, Me.dt740_752.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As System.String
            Get
                Return GetFieldString(Me(Me.dt740_752.ChiavePadreDicColumn), Me.dt740_752.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(Me.dt740_752.ChiavePadreDicColumn), Value, Me.dt740_752.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As System.String
            Get
                Return GetFieldString(Me(Me.dt740_752.ChiavePadreCustomColumn), Me.dt740_752.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(Me.dt740_752.ChiavePadreCustomColumn), Value, Me.dt740_752.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As System.String
            Get
                Return GetFieldString(Me(Me.dt740_752.ChiaveCustomColumn), Me.dt740_752.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(Me.dt740_752.ChiaveCustomColumn), Value, Me.dt740_752.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As System.String
            Get
                Return GetFieldString(Me(Me.dt740_752.ChiaveMovColumn), Me.dt740_752.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(Me.dt740_752.ChiaveMovColumn), Value, Me.dt740_752.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property CheckRigo() As System.String
            Get
                Return GetFieldString(Me(Me.dt740_752.CheckRigoColumn), Me.dt740_752.CheckRigoColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(Me.dt740_752.CheckRigoColumn), Value, Me.dt740_752.CheckRigoColumn.ColumnName)
            End Set
        End Property

        Public Property Descrizione() As System.String
            Get
                Return GetFieldString(Me(Me.dt740_752.DescrizioneColumn), Me.dt740_752.DescrizioneColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(Me.dt740_752.DescrizioneColumn), Value, Me.dt740_752.DescrizioneColumn.ColumnName)
            End Set
        End Property

        Public Overloads Property Importo() As System.Decimal
            Get
                ' The parameterless form passes False as the flag. It is the same as calling
                ' Importo(False).
                Return GetFieldDec(Me(Me.dt740_752.ImportoColumn), Me.dt740_752.ImportoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(Me.dt740_752.ImportoColumn), Value, Me.dt740_752.ImportoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that passes the caller's bolNegative flag to GetFieldDec. Writes go
        ''' through the parameterless property.
        ''' </summary>
        Public Overloads ReadOnly Property Importo(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_752.ImportoColumn), Me.dt740_752.ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Provenienza() As System.String
            Get
                Return GetFieldString(Me(Me.dt740_752.ProvenienzaColumn), Me.dt740_752.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(Me.dt740_752.ProvenienzaColumn), Value, Me.dt740_752.ProvenienzaColumn.ColumnName)
            End Set
        End Property

        Public Property Conto() As System.String
            Get
                Return GetFieldString(Me(Me.dt740_752.ContoColumn), Me.dt740_752.ContoColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(Me.dt740_752.ContoColumn), Value, Me.dt740_752.ContoColumn.ColumnName)
            End Set
        End Property

        <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Globalization", "CA1303")> Public Property Sys_NumArc() As System.String
            Get
                Return GetFieldString(Me(Me.dt740_752.Sys_NumArcColumn), Me.dt740_752.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(Me.dt740_752.Sys_NumArcColumn), Value, Me.dt740_752.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Globalization", "CA1303")> Public Property Sys_Identity() As System.Int32
            Get
                ' Sys_Identity is auto-incremented and never null, so reads of rows created
                ' through NewRow return the assigned number.
                Return GetFieldInt(Me(Me.dt740_752.Sys_IdentityColumn), Me.dt740_752.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                ' Setting this overrides the auto-numbered value. The column is not part of the
                ' unique key, so duplicates are not rejected here.
                SetField(Me(Me.dt740_752.Sys_IdentityColumn), Value, Me.dt740_752.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Globalization", "CA1303")> Public Property Sys_NumDic() As System.Int32
            Get
                Return GetFieldInt(Me(Me.dt740_752.Sys_NumDicColumn), Me.dt740_752.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                ' The column does not allow nulls, so this setter is the way a new row gets the
                ' value it needs before Add_740_752Row.
                SetField(Me(Me.dt740_752.Sys_NumDicColumn), Value, Me.dt740_752.Sys_NumDicColumn.ColumnName)
            End Set
        End Property


    End Class


End Class
