' Defines a typed in-memory DataSet holding a single table named "740_760", a row class with one
' typed property per column, and the schema that ties them together. The dataset either builds the
' table in code through InitClass or, when deserialized, rebuilds it from an XmlSchema string. In
' both cases each column object is then cached in a field, so row properties reach values by
' DataColumn rather than by name. The table's five-column unique constraint is also its primary
' key, and FindByKey relies on it. Whenever a table object is replaced, as after Clone or
' deserialization, InitVars must run again so the cached fields point at the new columns.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_760
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the single table. It is set by InitClass or InitVars and returned by the
    ''' _740_760 property, so it is Nothing until one of them has run.
    ''' </summary>
    Private dt740_760 As _740_760DataTable

    ''' <summary>
    ''' Builds a fresh, empty dataset with the table and its constraint defined in code; no schema
    ''' or data is read.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization path. If the "XmlSchema" entry holds a schema, the table is recreated from
    ''' it; otherwise the code-defined schema from InitClass is used.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' SerializationInfo.GetValue throws when the entry is absent, so the Nothing check below
        ' only covers an entry stored as Nothing.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table is built empty from the schema table and gets its columns only from
            ' the Merge below. That is why InitVars runs after Merge and not before; binding
            ' earlier would cache Nothing for every column.
            If Not (ds.Tables("740_760") Is Nothing) Then
                MyBase.Tables.Add(New _740_760DataTable(ds.Tables("740_760")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets the merge add any columns and tables from the schema
            ' that this dataset lacks; False turns preserveChanges off.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        ' Loads the serialized rows into the tables built above, so the schema has to be in place
        ' before this call.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds dt740_760 and the table's cached column fields after the table object has changed.
    ''' If no table named "740_760" exists, the field becomes Nothing and the table-level rebinding
    ''' is skipped.
    ''' </summary>
    Friend Sub InitVars()
        dt740_760 = CType(MyBase.Tables("740_760"), _740_760DataTable)
        If Not (dt740_760 Is Nothing) Then dt740_760.InitVars()
    End Sub

    ''' <summary>
    ''' Creates the table through its parameterless constructor, which also defines every column and
    ''' the unique constraint. EnforceConstraints True makes the constraint checked as rows are
    ''' added or changed.
    ''' </summary>
    Private Sub InitClass()
        MyBase.DataSetName = "ds740_760"
        EnforceConstraints = True
        dt740_760 = New _740_760DataTable()
        MyBase.Tables.Add(dt740_760)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection out of property-based serialization; the schema
    ''' is rebuilt by InitClass or from the "XmlSchema" entry instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same for Relations; this dataset defines none in code.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans the tables in collection order and returns the first whose runtime type equals objtype
    ''' exactly; a subclass of objtype does not match. It returns Nothing when nothing matches, and
    ''' the cast throws if a matching table does not derive from DataTableBase. Passing
    ''' GetType(_740_760DataTable) returns the single table.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each tabella1 As DataTable In MyBase.Tables
            If Object.Equals(tabella1.GetType, objtype) Then
                Return CType(tabella1, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _740_760() As _740_760DataTable
        Get
            Return dt740_760
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema but no rows. InitVars then points the copy's cached fields
    ''' at its own table rather than leaving them unset or tied to the original.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim ds As ds740_760 = CType(MyBase.Clone, ds740_760)
        ds.InitVars()
        Return ds
    End Function

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_760DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column objects. They are filled by InitClass when the table is built in code, or
        ''' by InitVars when the columns arrive from elsewhere, and row properties read them on
        ''' every access.
        ''' </summary>
        Private dcFLAG As System.Data.DataColumn
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        Private dcChiavePadreDic As System.Data.DataColumn
        Private dcChiavePadreCustom As System.Data.DataColumn
        Private dcChiaveCustom As System.Data.DataColumn
        Private dcChiaveMov As System.Data.DataColumn
        Private dcCheckRigo As System.Data.DataColumn
        Private dcDescrizione As System.Data.DataColumn
        Private dcImporto As System.Data.DataColumn
        Private dcProvenienza As System.Data.DataColumn
        Private dcConto As System.Data.DataColumn
        Private dcSys_NumArc As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_NumDic As System.Data.DataColumn

        ''' <summary>
        ''' Code-built path: defines all columns through InitClass, then sets the base class's fixed
        ''' settings.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_760")
            InitClass()
            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Used when deserializing. It takes only the given table's name and adds no columns, so
        ''' the columns come from a later Merge and the fields from InitVars. The base settings
        ''' match those of the parameterless constructor, so both paths give the base class
        ''' identical values.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Looks up each column by name. A name missing from Columns leaves its field Nothing, and
        ''' any row property using that field will then fail.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcChiaveMov = MyBase.Columns("ChiaveMov")
            dcCheckRigo = MyBase.Columns("CheckRigo")
            dcDescrizione = MyBase.Columns("Descrizione")
            dcImporto = MyBase.Columns("Importo")
            dcProvenienza = MyBase.Columns("Provenienza")
            dcConto = MyBase.Columns("Conto")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Adds the columns in a fixed order, each string column with a MaxLength that the row
        ''' enforces on assignment. For example, DatVar allows 6 characters, so assigning a
        ''' 7-character string raises an ArgumentException.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New System.Data.DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)

            dcDatVar = New System.Data.DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)

            dcOraVar = New System.Data.DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)

            dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)

            ' The four Chiave columns carry a "PK" extended property. This is metadata for other
            ' code and does not itself enforce anything.
            dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)

            dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)

            dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)

            dcChiaveMov = New System.Data.DataColumn("ChiaveMov", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)

            dcCheckRigo = New System.Data.DataColumn("CheckRigo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCheckRigo.MaxLength = 1
            MyBase.Columns.Add(dcCheckRigo)

            dcDescrizione = New System.Data.DataColumn("Descrizione", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDescrizione.MaxLength = 95
            MyBase.Columns.Add(dcDescrizione)

            ' Importo is the only Decimal column and has no length limit.
            dcImporto = New System.Data.DataColumn("Importo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImporto)

            dcProvenienza = New System.Data.DataColumn("Provenienza", GetType(String), Nothing, System.Data.MappingType.Element)
            dcProvenienza.MaxLength = 30
            MyBase.Columns.Add(dcProvenienza)

            dcConto = New System.Data.DataColumn("Conto", GetType(String), Nothing, System.Data.MappingType.Element)
            dcConto.MaxLength = 10
            MyBase.Columns.Add(dcConto)

            dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)

            ' Auto-increment with seed 1 and step 1: the first new row in an empty table gets 1,
            ' the next gets 2, and so on, so callers need not set Sys_Identity.
            dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            ' Sys_NumDic has no default and rejects DBNull, so adding a row without setting it
            ' fails with a NoNullAllowedException.
            dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            ' The final True makes this constraint the primary key over ChiavePadreDic,
            ' ChiavePadreCustom, ChiaveCustom, ChiaveMov and Sys_NumArc, in that order. Sys_NumArc
            ' is part of the key although it has no "PK" property. Two rows may share any four of
            ' these values but not all five.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_760", New System.Data.DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
        End Sub

        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreDicColumn() As System.Data.DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As System.Data.DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveMovColumn() As System.Data.DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property CheckRigoColumn() As System.Data.DataColumn
            Get
                Return dcCheckRigo
            End Get
        End Property

        Public ReadOnly Property DescrizioneColumn() As System.Data.DataColumn
            Get
                Return dcDescrizione
            End Get
        End Property

        Public ReadOnly Property ImportoColumn() As System.Data.DataColumn
            Get
                Return dcImporto
            End Get
        End Property

        Public ReadOnly Property ProvenienzaColumn() As System.Data.DataColumn
            Get
                Return dcProvenienza
            End Get
        End Property

        Public ReadOnly Property ContoColumn() As System.Data.DataColumn
            Get
                Return dcConto
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Counts every entry in the Rows collection, including rows marked Deleted whose changes
        ''' have not yet been accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the given position; an index outside 0 to Count - 1 throws from the
        ''' Rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_760Row
            Get
                Return CType(MyBase.Rows(index), _740_760Row)
            End Get
        End Property

        ''' <summary>
        ''' As with the dataset's Clone, the copy has the schema without rows, and InitVars binds
        ''' its own column fields.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim dt As _740_760DataTable = CType(MyBase.Clone, _740_760DataTable)
            dt.InitVars()
            Return dt
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder below, so the cast holds. The new row is detached
        ''' and joins the table only through Add_740_760Row.
        ''' </summary>
        Public Function New_740_760Row() As _740_760Row
            Return CType(Me.NewRow, _740_760Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out at once instead of marking it Deleted as row.Delete would,
        ''' so no pending deletion is left for later change tracking.
        ''' </summary>
        Public Sub Remove_740_760Row(ByVal row As _740_760Row)
            MyBase.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks MaxLength, the non-null columns and the primary key. A row whose five key
        ''' values duplicate an existing row is rejected with a ConstraintException.
        ''' </summary>
        Public Sub Add_740_760Row(ByVal row As _740_760Row)
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Lets For Each run over the table directly; each item is an _740_760Row typed as Object.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Called by the DataTable whenever it creates a row, which is what makes the rows of this
        ''' table _740_760Row instances.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_760Row(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which row type to use when it builds typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_760Row)
        End Function

        ''' <summary>
        ''' Arguments must be given in the key order declared by the constraint. Rows.Find returns
        ''' Nothing when no row matches, and the cast passes Nothing through unchanged.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_760Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_760Row)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_760Row
        Inherits DataRowBase

        ''' <summary>
        ''' Owning table, captured once at construction. Every property reads its column objects
        ''' from here rather than looking up columns by name.
        ''' </summary>
        Private dt740_760 As _740_760DataTable

        ''' <summary>
        ''' The builder supplies the table, so Me.Table is already set when it is cast below.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_760 = CType(Me.Table, _740_760DataTable)
        End Sub

        ''' <summary>
        ''' The getter passes the current cell value and the column name to GetFieldString, which
        ''' decides how DBNull becomes a string. The setter hands the current value, the new value
        ''' and the column name to SetField. The other String properties below follow the same
        ''' pattern.
        ''' </summary>
        Public Property FLAG() As String
            <System.Diagnostics.DebuggerStepThrough()>  _
            Get
                With Me
                    Return GetFieldString(.Item(dt740_760.FLAGColumn), dt740_760.FLAGColumn.ColumnName)
                End With
            End Get
            Set(ByVal value As String)
                With Me
                    .SetField(.Item(dt740_760.FLAGColumn), value, dt740_760.FLAGColumn.ColumnName)
                End With
            End Set
        End Property

        Public Property DatVar() As String
            <System.Diagnostics.DebuggerStepThrough()>  _
            Get
                With Me
                    Return GetFieldString(.Item(dt740_760.DatVarColumn), dt740_760.DatVarColumn.ColumnName)
                End With
            End Get
            Set(ByVal value As String)
                With Me
                    .SetField(.Item(dt740_760.DatVarColumn), value, dt740_760.DatVarColumn.ColumnName)
                End With
            End Set
        End Property

        Public Property OraVar() As String
            <System.Diagnostics.DebuggerStepThrough()>  _
            Get
                With Me
                    Return GetFieldString(.Item(dt740_760.OraVarColumn), dt740_760.OraVarColumn.ColumnName)
                End With
            End Get
            Set(ByVal value As String)
                With Me
                    .SetField(.Item(dt740_760.OraVarColumn), value, dt740_760.OraVarColumn.ColumnName)
                End With
            End Set
        End Property

        Public Property FlagEdit() As String
            <System.Diagnostics.DebuggerStepThrough()>  _
            Get
                With Me
                    Return GetFieldString(.Item(dt740_760.FlagEditColumn), dt740_760.FlagEditColumn.ColumnName)
                End With
            End Get
            Set(ByVal value As String)
                With Me
                    .SetField(.Item(dt740_760.FlagEditColumn), value, dt740_760.FlagEditColumn.ColumnName)
                End With
            End Set
        End Property

        ''' <summary>
        ''' One of the five primary-key columns; changing it on an attached row is checked against
        ''' the keys of the other rows.
        ''' </summary>
        Public Property ChiavePadreDic() As String
            <System.Diagnostics.DebuggerStepThrough()>  _
            Get
                With Me
                    Return GetFieldString(.Item(dt740_760.ChiavePadreDicColumn), dt740_760.ChiavePadreDicColumn.ColumnName)
                End With
            End Get
            Set(ByVal value As String)
                With Me
                    .SetField(.Item(dt740_760.ChiavePadreDicColumn), value, dt740_760.ChiavePadreDicColumn.ColumnName)
                End With
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            <System.Diagnostics.DebuggerStepThrough()>  _
            Get
                With Me
                    Return GetFieldString(.Item(dt740_760.ChiavePadreCustomColumn), dt740_760.ChiavePadreCustomColumn.ColumnName)
                End With
            End Get
            Set(ByVal value As String)
                With Me
                    .SetField(.Item(dt740_760.ChiavePadreCustomColumn), value, dt740_760.ChiavePadreCustomColumn.ColumnName)
                End With
            End Set
        End Property

        Public Property ChiaveCustom() As String
            <System.Diagnostics.DebuggerStepThrough()>  _
            Get
                With Me
                    Return GetFieldString(.Item(dt740_760.ChiaveCustomColumn), dt740_760.ChiaveCustomColumn.ColumnName)
                End With
            End Get
            Set(ByVal value As String)
                With Me
                    .SetField(.Item(dt740_760.ChiaveCustomColumn), value, dt740_760.ChiaveCustomColumn.ColumnName)
                End With
            End Set
        End Property

        Public Property ChiaveMov() As String
            <System.Diagnostics.DebuggerStepThrough()>  _
            Get
                With Me
                    Return GetFieldString(.Item(dt740_760.ChiaveMovColumn), dt740_760.ChiaveMovColumn.ColumnName)
                End With
            End Get
            Set(ByVal value As String)
                With Me
                    .SetField(.Item(dt740_760.ChiaveMovColumn), value, dt740_760.ChiaveMovColumn.ColumnName)
                End With
            End Set
        End Property

        Public Property CheckRigo() As String
            <System.Diagnostics.DebuggerStepThrough()>  _
            Get
                With Me
                    Return GetFieldString(.Item(dt740_760.CheckRigoColumn), dt740_760.CheckRigoColumn.ColumnName)
                End With
            End Get
            Set(ByVal value As String)
                With Me
                    .SetField(.Item(dt740_760.CheckRigoColumn), value, dt740_760.CheckRigoColumn.ColumnName)
                End With
            End Set
        End Property

        Public Property Descrizione() As String
            <System.Diagnostics.DebuggerStepThrough()>  _
            Get
                With Me
                    Return GetFieldString(.Item(dt740_760.DescrizioneColumn), dt740_760.DescrizioneColumn.ColumnName)
                End With
            End Get
            Set(ByVal value As String)
                With Me
                    .SetField(.Item(dt740_760.DescrizioneColumn), value, dt740_760.DescrizioneColumn.ColumnName)
                End With
            End Set
        End Property

        ''' <summary>
        ''' Reads through GetFieldDec with False for its flag; the overload below lets the caller
        ''' choose that flag instead.
        ''' </summary>
        Public Property Importo() As Decimal
            <System.Diagnostics.DebuggerStepThrough()>  _
            Get
                With Me
                    Return GetFieldDec(.Item(dt740_760.ImportoColumn), dt740_760.ImportoColumn.ColumnName, False)
                End With
            End Get
            Set(ByVal value As Decimal)
                With Me
                    .SetField(.Item(dt740_760.ImportoColumn), value, dt740_760.ImportoColumn.ColumnName)
                End With
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload over the same cell. The caller's bolNegative goes to GetFieldDec
        ''' unchanged, and because there is no setter, writes go through the parameterless Importo.
        ''' </summary>
        Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As Decimal
            <System.Diagnostics.DebuggerStepThrough()>  _
            Get
                With Me
                    Return GetFieldDec(.Item(dt740_760.ImportoColumn), dt740_760.ImportoColumn.ColumnName, bolNegative)
                End With
            End Get
        End Property

        Public Property Provenienza() As String
            <System.Diagnostics.DebuggerStepThrough()>  _
            Get
                With Me
                    Return GetFieldString(.Item(dt740_760.ProvenienzaColumn), dt740_760.ProvenienzaColumn.ColumnName)
                End With
            End Get
            Set(ByVal value As String)
                With Me
                    .SetField(.Item(dt740_760.ProvenienzaColumn), value, dt740_760.ProvenienzaColumn.ColumnName)
                End With
            End Set
        End Property

        Public Property Conto() As String
            <System.Diagnostics.DebuggerStepThrough()>  _
            Get
                With Me
                    Return GetFieldString(.Item(dt740_760.ContoColumn), dt740_760.ContoColumn.ColumnName)
                End With
            End Get
            Set(ByVal value As String)
                With Me
                    .SetField(.Item(dt740_760.ContoColumn), value, dt740_760.ContoColumn.ColumnName)
                End With
            End Set
        End Property

        ''' <summary>
        ''' Last of the five primary-key columns; like the Chiave columns, a new value must keep the
        ''' row's five-part key unique.
        ''' </summary>
        Public Property Sys_NumArc() As String
            <System.Diagnostics.DebuggerStepThrough()>  _
            Get
                With Me
                    Return GetFieldString(.Item(dt740_760.Sys_NumArcColumn), dt740_760.Sys_NumArcColumn.ColumnName)
                End With
            End Get
            Set(ByVal value As String)
                With Me
                    .SetField(.Item(dt740_760.Sys_NumArcColumn), value, dt740_760.Sys_NumArcColumn.ColumnName)
                End With
            End Set
        End Property

        ''' <summary>
        ''' Read through GetFieldInt. Because the column auto-increments, a row from New_740_760Row
        ''' already holds a value before anything is assigned.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            <System.Diagnostics.DebuggerStepThrough()>  _
            Get
                With Me
                    Return GetFieldInt(.Item(dt740_760.Sys_IdentityColumn), dt740_760.Sys_IdentityColumn.ColumnName)
                End With
            End Get
            Set(ByVal value As Integer)
                With Me
                    .SetField(.Item(dt740_760.Sys_IdentityColumn), value, dt740_760.Sys_IdentityColumn.ColumnName)
                End With
            End Set
        End Property

        ''' <summary>
        ''' Must be assigned before Add_740_760Row, since the column rejects DBNull and has no
        ''' default.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            <System.Diagnostics.DebuggerStepThrough()>  _
            Get
                With Me
                    Return GetFieldInt(.Item(dt740_760.Sys_NumDicColumn), dt740_760.Sys_NumDicColumn.ColumnName)
                End With
            End Get
            Set(ByVal value As Integer)
                With Me
                    .SetField(.Item(dt740_760.Sys_NumDicColumn), value, dt740_760.Sys_NumDicColumn.ColumnName)
                End With
            End Set
        End Property

    End Class

End Class
