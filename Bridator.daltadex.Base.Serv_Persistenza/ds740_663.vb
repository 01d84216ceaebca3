' Defines a typed DataSet that holds a single table named "740_663" with a fixed column layout,
' together with that table's typed row class. The default constructor builds the table, its
' columns and its unique key through InitClass. Deserialization instead rebuilds the table from
' the XML schema string stored under "XmlSchema" and merges the schema into it. Whenever a table
' is reached by a path that skips InitClass (clone, schema merge), InitVars must run afterwards to
' rebind the cached table and column fields by name. Rows are created only as _740_663Row, which
' caches its owning table and routes every field read and write through DataRowBase helpers,
' passing the column value and the column name.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization
Imports System.IO
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable works with the protected deserialization constructor below, and DebuggerStepThrough
''' makes the debugger step over every member of this class.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_663
    Inherits DataSetBase

    '*** OGGETTI CHE ESPONGONO I RIFERIMENTI AL LAYOUT VIRTUALE *** 
    Private dt740_663 As _740_663DataTable

    ''' <summary>
    ''' The base Clone copies the schema into a new instance of this type; InitVars then looks the
    ''' table up by name in the copy's Tables, so the copy's typed property and column fields point
    ''' at the copy's own table rather than at anything set while the copy was being constructed.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim newDS As ds740_663 = CType(MyBase.Clone, ds740_663)
        newDS.InitVars()
        Return newDS
    End Function

    ''' <summary>
    ''' Builds the default layout immediately, so a new instance always has the table with all its
    ''' columns and the unique key.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        'Costruttore di classe
        InitClass()
    End Sub

    '''' <summary> 
    '''' Deserializzazione 
    '''' </summary> 
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)

        ' GetValue throws a SerializationException if the stream has no "XmlSchema" entry; a
        ' stored Nothing falls through to the default layout instead.
        Dim strTmpSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)

        If strTmpSchema IsNot Nothing Then
            ' The temporary DataSet receives only the schema (tables, columns, constraints) and no
            ' rows; it serves as the source for the Merge below.
            Dim dsTmp As New DataSet()
            dsTmp.ReadXmlSchema(New XmlTextReader(New StringReader(strTmpSchema)))

            ' The typed table is added only when the schema contains a table with this exact name;
            ' otherwise Tables stays without it and InitVars leaves the cached field as Nothing.
            If dsTmp.Tables("740_663") IsNot Nothing Then
                ' This constructor copies only the table name, so the table is added with no
                ' columns; the columns and the key constraint arrive with the Merge below.
                Me.Tables.Add(New _740_663DataTable(dsTmp.Tables("740_663")))
            End If

            ' Name and constraint flag are copied from the schema so the rebuilt DataSet matches
            ' the serialized one rather than the defaults InitClass would set.
            Me.DataSetName = dsTmp.DataSetName
            Me.EnforceConstraints = dsTmp.EnforceConstraints
            ' MissingSchemaAction.Add makes Merge create in the typed table every column and
            ' constraint it lacks, which is what fills the empty table added above.
            Me.Merge(dsTmp, False, System.Data.MissingSchemaAction.Add)
            ' Must follow the Merge: before it the table has no columns, and every column field
            ' would be bound to Nothing.
            InitVars()
        Else
            Me.InitClass()
        End If

        ' Runs last because it loads the serialized row data into the tables and columns that the
        ' steps above have just built.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table by name and then the table's own column fields; if no table named
    ''' "740_663" exists, the field is left as Nothing and the column step is skipped.
    ''' </summary>
    Friend Sub InitVars()

        Me.dt740_663 = CType(MyBase.Tables("740_663"), _740_663DataTable)
        If Not (Me.dt740_663 Is Nothing) Then
            Me.dt740_663.InitVars()
        End If

    End Sub

    ''' <summary>
    ''' Sets the default name and turns constraint checking on, so the table's unique key is
    ''' enforced on every row add or change.
    ''' </summary>
    Private Sub InitClass()
        MyBase.DataSetName = "ds740_663"
        MyBase.EnforceConstraints = True
        Me.dt740_663 = New _740_663DataTable()
        MyBase.Tables.Add(Me.dt740_663)
    End Sub

    ''' <summary>
    ''' Returning False tells the DataSet base not to persist the Tables collection on its own,
    ''' since the layout is always rebuilt either by InitClass or from the schema string.
    ''' </summary>
    Protected Overloads Overrides Function ShouldSerializeTables() As Boolean
        'Standard solo su proprietà Dataset non a livello di definizione automatica super classe
        Return False
    End Function

    ''' <summary>
    ''' Same reasoning as for tables: the base is told not to persist Relations, and this layout
    ''' defines none.
    ''' </summary>
    Protected Overloads Overrides Function ShouldSerializeRelations() As Boolean
        'Standard solo su proprietà Dataset non a livello di definizione automatica super classe
        Return False
    End Function

    ''' <summary>
    ''' Matches on the exact runtime type with Is, so a base or derived type never matches; for
    ''' example GetType(_740_663DataTable) returns the table, while GetType(DataTableBase) returns
    ''' Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim objTmpTable As DataTable
        For Each objTmpTable In MyBase.Tables
            If objTmpTable.GetType Is objtype Then
                ' With Option Strict Off the DataTable is converted implicitly to DataTableBase on
                ' return; the only table created here derives from it.
                Return objTmpTable
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field, so it reflects the last InitClass or InitVars and is Nothing if
    ''' the table was never found.
    ''' </summary>
    Public ReadOnly Property _740_663() As _740_663DataTable
        Get
            Return Me.dt740_663
        End Get
    End Property


    ''' <summary> 
    ''' Classe che rappresenta la tabella 740_663 
    ''' </summary> 
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_663DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column objects used by the typed properties and by the row accessors; InitClass
        ''' creates them, and InitVars rebinds them by name after a clone or merge.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_M As DataColumn
        Private dcM1c1 As DataColumn
        Private dcM1c2 As DataColumn
        Private dcM1c3 As DataColumn
        Private dcM1c4 As DataColumn
        Private dcM1c5 As DataColumn
        Private dcM1c6 As DataColumn
        Private dcM1c7 As DataColumn
        Private dcProvenienza As DataColumn
        Private dcProCodFis As DataColumn
        Private dcProStato As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Builds the columns first and then sets the same five DataTableBase properties that the
        ''' other constructor sets, with identical values in both.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_663")
            'Costruttore di classe
            InitClass()

            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Takes only the name of the given table: no columns, constraints or rows are copied, so
        ''' the caller must add columns (as the deserialization Merge does) and then call InitVars,
        ''' or every column field stays Nothing.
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
        ''' Looks each column up by name; the collection returns Nothing for a name that is absent,
        ''' so a schema missing a column leaves that field Nothing and the matching row accessor
        ''' fails on use.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCalc_M = MyBase.Columns("Calc_M")
            Me.dcM1c1 = MyBase.Columns("M1c1")
            Me.dcM1c2 = MyBase.Columns("M1c2")
            Me.dcM1c3 = MyBase.Columns("M1c3")
            Me.dcM1c4 = MyBase.Columns("M1c4")
            Me.dcM1c5 = MyBase.Columns("M1c5")
            Me.dcM1c6 = MyBase.Columns("M1c6")
            Me.dcM1c7 = MyBase.Columns("M1c7")
            Me.dcProvenienza = MyBase.Columns("Provenienza")
            Me.dcProCodFis = MyBase.Columns("ProCodFis")
            Me.dcProStato = MyBase.Columns("ProStato")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Creates every column in order and ends by adding a UniqueConstraint over ChiavePadreDic,
        ''' ChiavePadreCustom, ChiaveCustom, Sys_NumArc and Sys_Identity with the primary-key flag
        ''' True, which also makes those five columns the table's PrimaryKey that FindByKey relies
        ''' on.
        ''' </summary>
        Private Sub InitClass()

            Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is enforced on assignment: storing a string longer than the limit (here 2
            ' characters or more) throws an ArgumentException instead of truncating.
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
            ' The "PK" extended property only tags the column for code that reads
            ' ExtendedProperties; the actual key is the five-column constraint added at the end of
            ' InitClass, which also includes Sys_NumArc and Sys_Identity.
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

            ' Int16 columns hold values from -32768 to 32767; any conversion from the caller's
            ' value happens in the typed setters, which also take Int16.
            Me.dcCalc_M = New DataColumn("Calc_M", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalc_M)

            Me.dcM1c1 = New DataColumn("M1c1", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM1c1.MaxLength = 1
            MyBase.Columns.Add(Me.dcM1c1)

            Me.dcM1c2 = New DataColumn("M1c2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM1c2)

            Me.dcM1c3 = New DataColumn("M1c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM1c3)

            Me.dcM1c4 = New DataColumn("M1c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM1c4)

            Me.dcM1c5 = New DataColumn("M1c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM1c5)

            Me.dcM1c6 = New DataColumn("M1c6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcM1c6)

            Me.dcM1c7 = New DataColumn("M1c7", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcM1c7.MaxLength = 1
            MyBase.Columns.Add(Me.dcM1c7)

            Me.dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcProvenienza)

            Me.dcProCodFis = New DataColumn("ProCodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Limit of 11 characters: a 12-character value is rejected with an ArgumentException
            ' on assignment.
            Me.dcProCodFis.MaxLength = 11
            MyBase.Columns.Add(Me.dcProCodFis)

            Me.dcProStato = New DataColumn("ProStato", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcProStato)

            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)

            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            ' New rows get consecutive values starting at 1 (1, 2, 3 …) as they are created, which
            ' keeps the five-column key distinct for rows sharing the other four key values.
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)

            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Non-nullable with no default or autoincrement, so a row must have Sys_NumDic set
            ' before it is added, or the add fails with a NoNullAllowedException.
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)

            'Constraints:
            MyBase.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_663", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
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

        Public ReadOnly Property Calc_MColumn() As DataColumn
            Get
                Return Me.dcCalc_M
            End Get
        End Property

        Public ReadOnly Property M1c1Column() As DataColumn
            Get
                Return Me.dcM1c1
            End Get
        End Property

        Public ReadOnly Property M1c2Column() As DataColumn
            Get
                Return Me.dcM1c2
            End Get
        End Property

        Public ReadOnly Property M1c3Column() As DataColumn
            Get
                Return Me.dcM1c3
            End Get
        End Property

        Public ReadOnly Property M1c4Column() As DataColumn
            Get
                Return Me.dcM1c4
            End Get
        End Property

        Public ReadOnly Property M1c5Column() As DataColumn
            Get
                Return Me.dcM1c5
            End Get
        End Property

        Public ReadOnly Property M1c6Column() As DataColumn
            Get
                Return Me.dcM1c6
            End Get
        End Property

        Public ReadOnly Property M1c7Column() As DataColumn
            Get
                Return Me.dcM1c7
            End Get
        End Property

        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return Me.dcProvenienza
            End Get
        End Property

        Public ReadOnly Property ProCodFisColumn() As DataColumn
            Get
                Return Me.dcProCodFis
            End Get
        End Property

        Public ReadOnly Property ProStatoColumn() As DataColumn
            Get
                Return Me.dcProStato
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
        ''' Counts every row in the collection, including rows marked Deleted that have not yet been
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Index runs from 0 to Count - 1; the cast always succeeds because NewRowFromBuilder
        ''' creates only _740_663Row instances.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_663Row
            Get
                Return CType(MyBase.Rows(index), _740_663Row)
            End Get
        End Property

        ''' <summary>
        ''' Like the DataSet clone: the copy's column fields are rebound by name to the copy's own
        ''' columns, so its typed properties do not refer to this table's columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim dt As _740_663DataTable = CType(MyBase.Clone, _740_663DataTable)
            dt.InitVars()
            Return dt
        End Function

        ''' <summary>
        ''' The new row already has its Sys_Identity value assigned but stays detached until
        ''' Add_740_663Row; its other fields are empty until set.
        ''' </summary>
        Public Function New_740_663Row() As _740_663Row
            Return CType(MyBase.NewRow, _740_663Row)
        End Function

        Public Sub Remove_740_663Row(ByVal row As _740_663Row)
            ' Removes the row from the collection outright, without marking it Deleted.
            MyBase.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Fails if Sys_NumDic or Sys_Identity is null, if the five key values duplicate an
        ''' existing row's, or if the row belongs to another table.
        ''' </summary>
        Public Sub Add_740_663Row(ByVal row As _740_663Row)
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Lets For Each run over the rows as Object items; deleted rows are included, and reading
        ''' a field of one throws a DeletedRowInaccessibleException.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Overriding the row factory is what makes every row of this table a _740_663Row, so the
        ''' typed casts elsewhere hold.
        ''' </summary>
        Protected Overloads Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_663Row(builder)
        End Function

        Protected Overloads Overrides Function GetRowType() As System.Type
            Return GetType(_740_663Row)
        End Function

        ''' <summary>
        ''' Uses the PrimaryKey set by the unique constraint, so the arguments must follow its
        ''' column order; it returns Nothing when no row matches, and throws a
        ''' MissingPrimaryKeyException if the table was rebuilt without that constraint.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_663Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_663Row)
        End Function
    End Class

    ''' <summary> 
    ''' Classe che rappresenta una riga della tabella 740_663 
    ''' </summary> 

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_663Row
        Inherits DataRowBase

        ''' <summary>
        ''' Owning table cached at construction; every accessor goes through it to get the column
        ''' objects, so a row depends on the table's column fields being bound.
        ''' </summary>
        Private dt740_663 As _740_663DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            ' Table is already set by the builder at this point; the cast holds because only
            ' _740_663DataTable creates these rows.
            Me.dt740_663 = CType(Table, _740_663DataTable)
        End Sub

        ''' <summary>
        ''' Every accessor follows this pattern: the getter reads the current value through the row
        ''' indexer and hands it, with the column name, to a DataRowBase helper typed for the
        ''' column; the setter passes the new value and the name to SetField.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_663.FLAGColumn), dt740_663.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_663.FLAGColumn), Value, dt740_663.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_663.DatVarColumn), dt740_663.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_663.DatVarColumn), Value, dt740_663.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_663.OraVarColumn), dt740_663.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_663.OraVarColumn), Value, dt740_663.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_663.FlagEditColumn), dt740_663.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_663.FlagEditColumn), Value, dt740_663.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_663.ChiavePadreDicColumn), dt740_663.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_663.ChiavePadreDicColumn), Value, dt740_663.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_663.ChiavePadreCustomColumn), dt740_663.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_663.ChiavePadreCustomColumn), Value, dt740_663.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_663.ChiaveCustomColumn), dt740_663.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_663.ChiaveCustomColumn), Value, dt740_663.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Calc_M() As Int16

            Get
                Return MyBase.GetFieldShort(Me(dt740_663.Calc_MColumn), dt740_663.Calc_MColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                MyBase.SetField(Me(dt740_663.Calc_MColumn), Value, dt740_663.Calc_MColumn.ColumnName)
            End Set

        End Property

        Public Property M1c1() As String

            Get
                Return MyBase.GetFieldString(Me(dt740_663.M1c1Column), dt740_663.M1c1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The list test compares the value with each entry of " |A|B|C", so only an empty
                ' value, blank, A, B and C pass. A Nothing value skips the test like an empty one and
                ' is stored, which clears the field.
                If Value <> "" AndAlso Array.IndexOf(" |A|B|C".Split("|"c), Value) < 0 Then
                    ' The rejection shows a modal message box and leaves the stored value
                    ' unchanged without raising an error, so a caller can detect it only by
                    ' reading the property back; for example "D" gives -1 from IndexOf and is not
                    ' stored.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M1c1 della tabella 740_663", Value.ToString))
                    Exit Property
                End If
                MyBase.SetField(Me(dt740_663.M1c1Column), Value, dt740_663.M1c1Column.ColumnName)
            End Set

        End Property

        Public Property M1c2() As Int16

            Get
                Return MyBase.GetFieldShort(Me(dt740_663.M1c2Column), dt740_663.M1c2Column.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                MyBase.SetField(Me(dt740_663.M1c2Column), Value, dt740_663.M1c2Column.ColumnName)
            End Set

        End Property

        Public Property M1c3() As Int64

            Get
                ' The parameterless getter is the same as calling the indexed M1c3(False) overload
                ' below; how the flag changes the result is decided inside GetFieldlong.
                Return MyBase.GetFieldlong(Me(dt740_663.M1c3Column), dt740_663.M1c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(dt740_663.M1c3Column), Value, dt740_663.M1c3Column.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Read-only overload that passes bolNegative on to GetFieldlong; it shares the column of
        ''' the read-write M1c3 property.
        ''' </summary>
        Public ReadOnly Property M1c3(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_663.M1c3Column), dt740_663.M1c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M1c4() As Int64

            Get
                Return MyBase.GetFieldlong(Me(dt740_663.M1c4Column), dt740_663.M1c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(dt740_663.M1c4Column), Value, dt740_663.M1c4Column.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Same overload pattern as M1c3: the flag goes to GetFieldlong, and M1c4 without an
        ''' argument means False.
        ''' </summary>
        Public ReadOnly Property M1c4(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_663.M1c4Column), dt740_663.M1c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M1c5() As Int64

            Get
                Return MyBase.GetFieldlong(Me(dt740_663.M1c5Column), dt740_663.M1c5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(dt740_663.M1c5Column), Value, dt740_663.M1c5Column.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Same overload pattern as M1c3, for the M1c5 column.
        ''' </summary>
        Public ReadOnly Property M1c5(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_663.M1c5Column), dt740_663.M1c5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M1c6() As Int64

            Get
                Return MyBase.GetFieldlong(Me(dt740_663.M1c6Column), dt740_663.M1c6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(dt740_663.M1c6Column), Value, dt740_663.M1c6Column.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Same overload pattern as M1c3, for the M1c6 column.
        ''' </summary>
        Public ReadOnly Property M1c6(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_663.M1c6Column), dt740_663.M1c6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M1c7() As String

            Get
                Return MyBase.GetFieldString(Me(dt740_663.M1c7Column), dt740_663.M1c7Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Unlike M1c1, no list check is made here; only the column's one-character
                ' MaxLength limits the value.
                MyBase.SetField(Me(dt740_663.M1c7Column), Value, dt740_663.M1c7Column.ColumnName)
            End Set

        End Property

        Public Property Provenienza() As Int16

            Get
                Return MyBase.GetFieldShort(Me(dt740_663.ProvenienzaColumn), dt740_663.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                MyBase.SetField(Me(dt740_663.ProvenienzaColumn), Value, dt740_663.ProvenienzaColumn.ColumnName)
            End Set

        End Property

        Public Property ProCodFis() As String

            Get
                Return MyBase.GetFieldString(Me(dt740_663.ProCodFisColumn), dt740_663.ProCodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The value goes through unchanged, so strings over the 11-character MaxLength are
                ' rejected by the column itself.
                MyBase.SetField(Me(dt740_663.ProCodFisColumn), Value, dt740_663.ProCodFisColumn.ColumnName)
            End Set

        End Property

        Public Property ProStato() As Int16

            Get
                Return MyBase.GetFieldShort(Me(dt740_663.ProStatoColumn), dt740_663.ProStatoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                MyBase.SetField(Me(dt740_663.ProStatoColumn), Value, dt740_663.ProStatoColumn.ColumnName)
            End Set

        End Property

        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_663.Sys_NumArcColumn), dt740_663.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_663.Sys_NumArcColumn), Value, dt740_663.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The column is autoincrementing but not read-only, so a value set here overrides the
        ''' generated one; if it duplicates another row's five key values, constraint checking
        ''' rejects the change.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(Me(dt740_663.Sys_IdentityColumn), dt740_663.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me(dt740_663.Sys_IdentityColumn), Value, dt740_663.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(Me(dt740_663.Sys_NumDicColumn), dt740_663.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Must be set on every row before it is added, because the column disallows null
                ' and has no default.
                MyBase.SetField(Me(dt740_663.Sys_NumDicColumn), Value, dt740_663.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
