' Defines a typed DataSet holding a single table, 740_454, together with its table and row
' classes. The table class builds eleven columns with fixed string lengths, including an
' auto-incrementing Sys_Identity. It also adds a five-column unique constraint that doubles as
' primary key, and it caches each column in a private field. The row class reads and writes cells
' through those cached columns via the base row helpers. Because the cached table and column
' fields are plain references, InitVars must run whenever tables arrive by a path other than
' InitClass: after deserialization, after the dataset's Clone and after the table's Clone.
Option Explicit On
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.XPath
''' <summary>
''' Serializable is what lets the protected constructor below rebuild the dataset from
''' SerializationInfo.
''' </summary>
<Serializable()> _
<DebuggerStepThrough()> _
Public Class ds740_454
    Inherits DataSetBase

#Region "Costructor"
    ''' <summary>
    ''' A new instance gets its schema only from InitClass; without it the dataset would have no
    ''' tables.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' When the dataset is being deserialized, the schema arrives as an XML string stored under
        ' "XmlSchema".
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            ' The schema is first read into a temporary untyped DataSet so the stored table
            ' definition can be inspected before anything is added here.
            Dim ds As New System.Data.DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table is added before Merge so that Merge fills this _740_454DataTable
            ' instead of creating a plain DataTable. Its DataTable constructor copies only the
            ' name, so the columns themselves come in through Merge.
            If (Not (ds.Tables("740_454")) Is Nothing) Then Tables.Add(New _740_454DataTable(ds.Tables("740_454")))

            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add makes Merge create the columns and constraints that the
            ' name-only typed table still lacks.
            Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars must follow Merge, because the columns it looks up by name exist only after
            ' the merge.
            InitVars()
        Else
            ' Without a stored schema the dataset falls back to the same layout a new instance
            ' gets.
            InitClass()
        End If
        ' Runs in both branches, after a table is in place, so the serialized rows have a table to
        ' load into.
        GetSerializationData(info, context)
    End Sub
#End Region

#Region "InitVars/InitClass"
    '''<summary>
    '''Inizializza tutte le variabili e le proprietà
    '''</summary>
    Friend Overloads Sub InitVars()
        ' Tables("740_454") yields Nothing when the table is absent, which the following check
        ' guards against.
        dt740_454 = CType(Tables("740_454"), _740_454DataTable)

        If (dt740_454 Is Nothing) = False Then
            dt740_454.InitVars()
        End If

    End Sub

    ''' <summary>
    ''' The table's own constructor runs its InitClass first, so the table is added here with all
    ''' columns and the constraint already defined.
    ''' </summary>
    Private Overloads Sub InitClass()
        DataSetName = "ds740_454"
        EnforceConstraints = True
        dt740_454 = New _740_454DataTable()
        Tables.Add(dt740_454)
    End Sub
#End Region

    '''<summary>
    '''Disattiva la serializzazione xml dello schema nel .designer.vb
    '''</summary>
    '''<returns>False</returns>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    '''<summary>
    '''Disattiva la serializzazione xml dello schema nel .designer.vb
    '''</summary>
    '''<returns>False</returns>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Restituisce la tabella del dataset del tipo specificato
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        ' Compares exact runtime types with Is, so a table whose type only derives from objtype
        ' does not match. With no match the result is Nothing.
        Dim table As DataTable
        For Each table In Tables
            If table.GetType Is objtype Then
                Return table
            End If
        Next
        Return Nothing
    End Function


    '''<summary>
    '''Rappresenta la tabella '740_454'
    '''</summary>
    Public ReadOnly Property _740_454() As _740_454DataTable
        Get
            ' This field is set by InitClass or InitVars; before either has run, the property
            ' returns Nothing.
            Return dt740_454
        End Get
    End Property


    ''' <summary>
    ''' Holds a cached reference, not a copy, so it must be rebound whenever the table instance
    ''' changes.
    ''' </summary>
    Private dt740_454 As _740_454DataTable

    Public Overrides Function Clone() As DataSet
        ' The base Clone copies the schema into a new ds740_454.
        Dim ds As ds740_454 = CType(MyBase.Clone, ds740_454)
        ' InitVars points the copy's cached field at the copy's own table, so _740_454 on the
        ' clone does not return the original's table.
        ds.InitVars()
        Return ds
    End Function


    <DebuggerStepThrough()> _
    Public Class _740_454DataTable
        Inherits DataTableBase
        Implements IEnumerable

#Region "Variabili di classe"
        ''' <summary>
        ''' These fields are set either by InitClass, which creates the columns, or by InitVars,
        ''' which finds existing ones by name.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcS490 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
#End Region

#Region "Costructor"
        Friend Sub New()
            ' The table name passed to the base becomes the key under which the dataset looks the
            ' table up.
            MyBase.New("740_454")
            ' InitClass runs before the properties below are set, so the columns and constraint
            ' exist as soon as the constructor returns.
            InitClass()
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Used when the schema comes from elsewhere: only the name is copied and no columns are
        ''' built. The column fields stay Nothing until InitVars runs after the columns arrive.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub
#End Region

#Region "InitVars/InitClass"
        '''<summary>
        '''Inizializza tutte le variabili e le proprietà
        '''</summary>
        Friend Overloads Sub InitVars()
            ' Each lookup is by exact column name; a column missing from the merged schema leaves
            ' its field Nothing, and the matching row property then fails when used.
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadreDic = Columns("ChiavePadreDic")
            dcChiavePadreCustom = Columns("ChiavePadreCustom")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcS490 = Columns("S490")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

        Private Overloads Sub InitClass()
            ' Every text column is a string with a MaxLength, so a longer value is rejected when
            ' it is assigned. For example, "ABCDEFG" cannot go into DatVar, whose limit is 6.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, MappingType.Element)
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, MappingType.Element)
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property is set on ChiavePadreDic, ChiavePadreCustom and
            ' ChiaveCustom only, although the unique constraint below also covers Sys_NumArc and
            ' Sys_Identity.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)
            dcS490 = New DataColumn("S490", GetType(System.String), Nothing, MappingType.Element)
            dcS490.MaxLength = 20
            Columns.Add(dcS490)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, MappingType.Element)
            ' Sys_Identity cannot be null and numbers itself from seed 1 in steps of 1. For
            ' example, three rows created in turn in a new table get 1, 2 and 3.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, MappingType.Element)
            ' Sys_NumDic cannot be null and has no auto value, so it must be set on a row before
            ' Rows.Add, or the add fails.
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)

            ' The final True makes these five columns the table's primary key, which Rows.Find in
            ' FindByKey relies on. Two rows that share the first four values still differ through
            ' their auto-numbered Sys_Identity.
            Constraints.Add(New UniqueConstraint("Uqc740_454", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub
#End Region

#Region "Columns"
        '''<summary>
        '''Rappresenta la colonna "FLAG"
        '''</summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        '''<summary>
        '''Rappresenta la colonna "DatVar"
        '''</summary>
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        '''<summary>
        '''Rappresenta la colonna "OraVar"
        '''</summary>
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        '''<summary>
        '''Rappresenta la colonna "FlagEdit"
        '''</summary>
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        '''<summary>
        '''Rappresenta la colonna "ChiavePadreDic"
        '''</summary>
        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property

        '''<summary>
        '''Rappresenta la colonna "ChiavePadreCustom"
        '''</summary>
        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property

        '''<summary>
        '''Rappresenta la colonna "ChiaveCustom"
        '''</summary>
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        '''<summary>
        '''Rappresenta la colonna "S490"
        '''</summary>
        Public ReadOnly Property S490Column() As DataColumn
            Get
                Return dcS490
            End Get
        End Property

        '''<summary>
        '''Rappresenta la colonna "Sys_NumArc"
        '''</summary>
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        '''<summary>
        '''Rappresenta la colonna "Sys_Identity"
        '''</summary>
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        '''<summary>
        '''Rappresenta la colonna "Sys_NumDic"
        '''</summary>
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

#End Region

        '''<summary>
        '''Restituisce il numero di righe della tabella
        '''</summary>
        Public ReadOnly Property Count() As Integer
            Get
                ' This is the number of rows in the Rows collection, including rows marked deleted
                ' but not yet accepted.
                Return Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_454Row
            Get
                ' The cast holds because rows created here come from NewRowFromBuilder. An index
                ' outside 0 to Count - 1 throws.
                Return CType(Rows(index), _740_454Row)
            End Get
        End Property


        '''<summary>
        '''Restituisce una copia fedele della tabella
        '''</summary>
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies only the schema. InitVars then rebinds the copy's column
            ' fields to its own columns, so its rows do not read through the original's columns.
            Dim tb As _740_454DataTable = CType(MyBase.Clone, _740_454DataTable)
            tb.InitVars()
            Return tb
        End Function

        Public Function New_740_454Row() As _740_454Row
            ' NewRow builds the row through NewRowFromBuilder and applies defaults, including the
            ' next Sys_Identity value. The row is detached until Add_740_454Row is called.
            Return CType(NewRow, _740_454Row)
        End Function

        Sub Remove_740_454Row(ByVal row As _740_454Row)
            ' Rows.Remove takes the row out immediately rather than marking it deleted, so no
            ' deleted row is left to track.
            Rows.Remove(row)
        End Sub

        Sub Add_740_454Row(ByVal row As _740_454Row)
            ' The row must have been created by this table and must satisfy the unique constraint
            ' and the non-null Sys_NumDic, or the add throws.
            Rows.Add(row)
        End Sub

        '''<summary>
        '''Restituisce un enumeratore
        '''</summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the Rows collection directly; each item is typed as Object and can be
            ' cast to _740_454Row.
            Return Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The DataTable calls this for every row it creates, including rows created while
            ' merging or loading, so those rows are typed.
            Return New _740_454Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_454Row)
        End Function

        '''<summary>
        '''Resituisce una riga della tabella
        '''</summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Int32) As _740_454Row
            ' The values must be given in the same order as the constraint columns. When no row
            ' matches, the result is Nothing; if the table has no primary key, Rows.Find throws.
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_454Row)
        End Function

    End Class

    '''<summary>
    '''Definisce una riga della tabella '740_454' del dataset
    '''</summary>
    <DebuggerStepThrough()> _
    Public Class _740_454Row
        Inherits DataRowBase

        ''' <summary>
        ''' The row caches its owning table so that each property can reach its column objects
        ''' without repeated casts.
        ''' </summary>
        Private dt740_454 As _740_454DataTable

        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Table is already set by the builder when the base constructor returns, so the cast
            ' can run here.
            dt740_454 = CType(Table, _740_454DataTable)
        End Sub

#Region "Properties"
        '''<summary>
        '''Rappresenta la colonna "FLAG"
        '''</summary>
        Public Property FLAG() As String
            Get
                ' Every accessor in this class passes both the cell value and the column name to
                ' the base helper, so the helper receives the name along with the value.
                Return Me.GetFieldString(Me(dt740_454.FLAGColumn), dt740_454.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_454.FLAGColumn), Value, dt740_454.FLAGColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Rappresenta la colonna "DatVar"
        '''</summary>
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(dt740_454.DatVarColumn), dt740_454.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_454.DatVarColumn), Value, dt740_454.DatVarColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Rappresenta la colonna "OraVar"
        '''</summary>
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(dt740_454.OraVarColumn), dt740_454.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_454.OraVarColumn), Value, dt740_454.OraVarColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Rappresenta la colonna "FlagEdit"
        '''</summary>
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(dt740_454.FlagEditColumn), dt740_454.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_454.FlagEditColumn), Value, dt740_454.FlagEditColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Rappresenta la colonna "ChiavePadreDic"
        '''</summary>
        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(dt740_454.ChiavePadreDicColumn), dt740_454.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_454.ChiavePadreDicColumn), Value, dt740_454.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Rappresenta la colonna "ChiavePadreCustom"
        '''</summary>
        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(dt740_454.ChiavePadreCustomColumn), dt740_454.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_454.ChiavePadreCustomColumn), Value, dt740_454.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Rappresenta la colonna "ChiaveCustom"
        '''</summary>
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(dt740_454.ChiaveCustomColumn), dt740_454.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_454.ChiaveCustomColumn), Value, dt740_454.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Rappresenta la colonna "S490"
        '''</summary>
        Public Property S490() As String
            Get
                Return Me.GetFieldString(Me(dt740_454.S490Column), dt740_454.S490Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_454.S490Column), Value, dt740_454.S490Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Rappresenta la colonna "Sys_NumArc"
        '''</summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(dt740_454.Sys_NumArcColumn), dt740_454.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_454.Sys_NumArcColumn), Value, dt740_454.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Rappresenta la colonna "Sys_Identity"
        '''</summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(dt740_454.Sys_IdentityColumn), dt740_454.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Writing Sys_Identity replaces the value assigned by auto-increment; a value
                ' already used by another row with the same other four key values breaks the
                ' unique constraint.
                Me.SetField(Me(dt740_454.Sys_IdentityColumn), Value, dt740_454.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Rappresenta la colonna "Sys_NumDic"
        '''</summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(dt740_454.Sys_NumDicColumn), dt740_454.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' This must be set on every new row before it is added, because the column does
                ' not allow nulls.
                Me.SetField(Me(dt740_454.Sys_NumDicColumn), Value, dt740_454.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class


End Class
