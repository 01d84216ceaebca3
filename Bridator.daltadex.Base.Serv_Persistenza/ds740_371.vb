' Defines a typed ADO.NET DataSet that holds one table named "740_371", along with strongly typed
' table and row classes for it. A new instance builds the table schema in code. A deserialized
' instance rebuilds the schema from the XML string stored under "XmlSchema", or builds it in code
' when that value is Nothing. The table caches each DataColumn in a field: InitClass sets these
' fields when it creates the columns, and InitVars looks them up by name after a schema is merged
' or cloned in. Every typed row accessor reads and writes through those cached columns, so they
' must be set before any row is used. Rows created by the table come from NewRowFromBuilder, so
' each one is a _740_371Row that holds a reference to its typed table.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization
Imports System.IO
Imports System.Xml

''' <summary>
''' Serializable works with the protected constructor that takes SerializationInfo, so the dataset
''' can be serialized and rebuilt with its typed table. DebuggerStepThrough makes the debugger step
''' over its members.
''' </summary>
<Serializable(), _
DebuggerStepThrough()> _
Public Class ds740_371
    Inherits DataSetBase

#Region "Variabili locali"
    ''' <summary>
    ''' Cached table returned by the _740_371 property. InitClass or InitVars sets it, and it is
    ''' Nothing if a deserialized schema had no table with that name.
    ''' </summary>
    Dim dt740_371 As _740_371DataTable
#End Region

#Region "Costruttori"
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. The schema is restored first so that the serialized rows have
    ''' typed tables and columns to load into.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        Dim strSchema As String

        'Ripristino della struttura della tabella
        strSchema = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        ' When no schema string was stored, the schema is built in code exactly as in the public
        ' constructor.
        If Not strSchema Is Nothing Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
            If Not ds.Tables("740_371") Is Nothing Then
                ' The typed table starts out empty, because the constructor that takes a DataTable
                ' copies only the name. Its columns arrive through the Merge below.
                MyBase.Tables.Add(New _740_371DataTable(ds.Tables("740_371")))
            End If
            MyBase.DataSetName = ds.DataSetName
            ' Constraint enforcement is copied before the merge, so the restored setting is
            ' already in force while the data is merged.
            MyBase.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets the merge add the schema's columns and constraints to
            ' the empty typed table. Passing False for preserveChanges means incoming values win.
            MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Binds the cached fields to the merged table and columns. Without this step the
            ' column fields stay Nothing and every row accessor fails.
            InitVars()
        Else
            InitClass()
        End If
        ' Loads the serialized data into the tables prepared above, which is why the schema has to
        ' be in place first.
        MyBase.GetSerializationData(info, context)

    End Sub
#End Region


#Region "Metodi"
    ''' <summary>
    ''' Finds the table by name instead of creating it, then lets the table rebind its own column
    ''' fields. It is used after deserialization and Clone.
    ''' </summary>
    Friend Sub InitVars()

        dt740_371 = CType(MyBase.Tables("740_371"), _740_371DataTable)
        If Not dt740_371 Is Nothing Then
            dt740_371.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the schema from scratch. EnforceConstraints True means the unique key of the table is
    ''' checked on every add and change.
    ''' </summary>
    Private Sub InitClass()
        MyBase.DataSetName = "ds740_371"
        EnforceConstraints = True

        dt740_371 = New _740_371DataTable
        MyBase.Tables.Add(dt740_371)

    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection out of designer serialization; the constructors
    ''' rebuild the schema instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Compares exact runtime types, so a table whose type derives from objtype does not match.
    ''' Returns the first match, or Nothing if none matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each dt As System.Data.DataTable In Me.Tables
            If dt.GetType() = objtype Then
                Return dt

            End If
        Next
        Return Nothing
    End Function


    ReadOnly Property _740_371() As _740_371DataTable
        Get
            Return dt740_371
        End Get
    End Property

    ''' <summary>
    ''' The clone gets the same schema without data. InitVars then points the clone's cached field
    ''' at the clone's own table.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim ds As ds740_371 = CType(MyBase.Clone(), ds740_371)
        ds.InitVars()
        Return ds
    End Function


#End Region
    ''' <summary>
    ''' Typed table. Its constructors are Friend, so code outside the assembly gets instances
    ''' through the dataset.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _740_371DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region "Variabili Locali"
        ''' <summary>
        ''' Column fields, each set by InitClass or InitVars and returned by the matching Column
        ''' properties. The row accessors fail if these are Nothing.
        ''' </summary>
        Dim dcFLAG As System.Data.DataColumn
        Dim dcDatVar As System.Data.DataColumn
        Dim dcOraVar As System.Data.DataColumn
        Dim dcFlagEdit As System.Data.DataColumn
        Dim dcChiavePadreDic As System.Data.DataColumn
        Dim dcChiavePadreCustom As System.Data.DataColumn
        Dim dcChiaveCustom As System.Data.DataColumn
        Dim dcCodTrib As System.Data.DataColumn
        Dim dcComp As System.Data.DataColumn
        Dim dcSys_NumArc As System.Data.DataColumn
        Dim dcSys_Identity As System.Data.DataColumn
        Dim dcSys_NumDic As System.Data.DataColumn

#End Region


#Region "Costruttori"
        ''' <summary>
        ''' Builds the columns first, then sets the base-class properties used by DataTableBase.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_371")
            InitClass()
            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Creates a table with no columns, only the given name. The caller must merge a schema in
        ''' and then call InitVars, as the dataset's deserialization constructor does.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub
#End Region

#Region "Metodi"
        ''' <summary>
        ''' A column name missing from Columns leaves its field Nothing, because the
        ''' DataColumnCollection indexer by name returns Nothing rather than throwing.
        ''' </summary>
        Friend Sub InitVars()

            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadreDic = Columns("ChiavePadreDic")
            dcChiavePadreCustom = Columns("ChiavePadreCustom")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcCodTrib = Columns("CodTrib")
            dcComp = Columns("Comp")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub
        Private Sub InitClass()

            ' MaxLength makes ADO.NET reject longer strings, so assigning "AB" to FLAG throws an
            ' ArgumentException. The other string columns work the same way with their own limits.
            dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)

            dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)

            dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)

            dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)

            dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' Only the three Chiave columns carry the "PK" extended property. The table's primary
            ' key also includes Sys_NumArc and Sys_Identity.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreDic)

            dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreCustom)

            dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)

            dcCodTrib = New System.Data.DataColumn("CodTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodTrib.MaxLength = 4
            Columns.Add(dcCodTrib)

            ' Int64 column with no length limit. It is read through GetFieldlong with a sign flag
            ' in the row class.
            dcComp = New System.Data.DataColumn("Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcComp)

            dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)

            dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' Each row from NewRow gets the next value (1, 2, 3 and so on), so the five-column key
            ' stays distinct even when the four string columns repeat.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)

            dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Required but never filled in automatically, so a row must have this set before it is
            ' added; otherwise Rows.Add throws NoNullAllowedException. It is not part of the key.
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)
            ' The True argument makes this the primary key. FindByKey depends on this column
            ' order, and with constraints enforced a duplicate key throws ConstraintException.
            Constraints.Add(New System.Data.UniqueConstraint("Uqc740_371", New System.Data.DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub

        ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        ReadOnly Property ChiavePadreDicColumn() As System.Data.DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property

        ReadOnly Property ChiavePadreCustomColumn() As System.Data.DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property

        ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        ReadOnly Property CodTribColumn() As System.Data.DataColumn
            Get
                Return dcCodTrib
            End Get
        End Property

        ReadOnly Property CompColumn() As System.Data.DataColumn
            Get
                Return dcComp
            End Get
        End Property

        ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted that have not been accepted yet.
        ''' </summary>
        ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' An index outside 0 to Count - 1 throws from the DataRowCollection indexer.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_371Row
            Get
                Return CType(Rows(index), _740_371Row)
            End Get
        End Property

        ''' <summary>
        ''' The base Clone copies the schema into a new instance. InitVars rebinds that instance's
        ''' column fields to its own columns.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim dt As _740_371DataTable = CType(MyBase.Clone(), _740_371DataTable)
            dt.InitVars()
            Return dt
        End Function

        ''' <summary>
        ''' The new row is detached and already has its Sys_Identity value. Set Sys_NumDic before
        ''' passing it to Add_740_371Row.
        ''' </summary>
        Public Function New_740_371Row() As _740_371Row
            Return CType(NewRow(), _740_371Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection completely, rather than marking it
        ''' Deleted, so the removal leaves no change for later processing to see.
        ''' </summary>
        Public Sub Remove_740_371Row(ByVal row As _740_371Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' The row must have been created by this table; the key constraint and Sys_NumDic's null
        ''' check are applied here.
        ''' </summary>
        Public Sub Add_740_371Row(ByVal row As _740_371Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the rows as Object. Each item can be cast to _740_371Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' ADO.NET calls this for every row the table creates, so rows come out typed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _740_371Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_371Row)
        End Function

        ''' <summary>
        ''' Values must follow the key's column order. Returns Nothing when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_371Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_371Row)
        End Function

#End Region
    End Class

    ''' <summary>
    ''' Typed row. Its constructor is Friend and is reached through NewRowFromBuilder.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _740_371Row
        Inherits DataRowBase

#Region "Variabili locali"
        Dim dt740_371 As _740_371DataTable
#End Region

#Region "Costruttori"
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' table here is the inherited DataRow.Table. It is cached so that each accessor can
            ' reach the typed column fields.
            dt740_371 = CType(table, _740_371DataTable)
        End Sub
#End Region

#Region "Metodi"
        ''' <summary>
        ''' Each accessor indexes the row by the cached DataColumn and passes the column name to the
        ''' DataRowBase helpers, which do the reading and writing.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt740_371.FLAGColumn), dt740_371.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_371.FLAGColumn), Value, dt740_371.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt740_371.DatVarColumn), dt740_371.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_371.DatVarColumn), Value, dt740_371.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt740_371.OraVarColumn), dt740_371.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_371.OraVarColumn), Value, dt740_371.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt740_371.FlagEditColumn), dt740_371.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_371.FlagEditColumn), Value, dt740_371.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt740_371.ChiavePadreDicColumn), dt740_371.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_371.ChiavePadreDicColumn), Value, dt740_371.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt740_371.ChiavePadreCustomColumn), dt740_371.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_371.ChiavePadreCustomColumn), Value, dt740_371.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt740_371.ChiaveCustomColumn), dt740_371.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_371.ChiaveCustomColumn), Value, dt740_371.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property CodTrib() As String
            Get
                Return GetFieldString(Me(dt740_371.CodTribColumn), dt740_371.CodTribColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_371.CodTribColumn), Value, dt740_371.CodTribColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Always reads with the sign flag False; use the overload below to pass True.
        ''' </summary>
        Public Property Comp() As Long
            Get
                Return GetFieldlong(Me(dt740_371.CompColumn), dt740_371.CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_371.CompColumn), Value, dt740_371.CompColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Read-only overload that passes bolNegative on to GetFieldlong. Writes go through the
        ''' parameterless Comp.
        ''' </summary>
        Public ReadOnly Property Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_371.CompColumn), dt740_371.CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt740_371.Sys_NumArcColumn), dt740_371.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_371.Sys_NumArcColumn), Value, dt740_371.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A value set here replaces the auto-increment value. Because this column is part of the
        ''' primary key, a clash with another row throws when constraints are enforced.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt740_371.Sys_IdentityColumn), dt740_371.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt740_371.Sys_IdentityColumn), Value, dt740_371.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt740_371.Sys_NumDicColumn), dt740_371.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt740_371.Sys_NumDicColumn), Value, dt740_371.Sys_NumDicColumn.ColumnName)
            End Set
        End Property


#End Region
    End Class

End Class
