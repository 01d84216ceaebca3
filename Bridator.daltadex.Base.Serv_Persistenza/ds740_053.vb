' Defines a typed DataSet with one table named "740_053", a typed table class that builds its
' columns in code, and a typed row class that exposes each column as a property. A new instance
' builds the table through InitClass. A deserialized instance rebuilds the table from the XML
' schema stored in the serialization info, merges it in, and then calls InitVars. Every path that
' produces an instance, including both constructors and Clone, must leave the cached table and
' column fields bound, because the column properties, row accessors and FindByKey all read those
' fields. Rows are keyed by the pair KeyMemo plus Sys_NumArc.
Imports System
Imports System.Data
Imports System.Xml

<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_053
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

        ''' <summary>
        ''' Cached reference to the one table, returned by the _740_053 property. It is set by
        ''' InitClass on a new instance and re-read from Tables by InitVars after deserialization or
        ''' cloning.
        ''' </summary>
        Private dt740_053 As _740_053DataTable

        ''' <summary>
        ''' Runs InitClass after the base constructor, so a new instance always starts with the
        ''' table and its constraint already in place.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Deserialization constructor. It rebuilds the schema from the "XmlSchema" entry when that
        ''' entry is present, and otherwise falls back to the same layout as a new instance.
        ''' </summary>
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' serialization ctor
            Dim dsTmp As DataSet
            Dim strSchema As String
            strSchema = CStr(info.GetValue("XmlSchema", GetType(String)))
            If Not strSchema Is Nothing Then
                dsTmp = New System.Data.DataSet
                ' The schema string is parsed into a scratch DataSet first, so its table, name and
                ' constraint setting can be copied before any data is loaded.
                dsTmp.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))

                If Not dsTmp.Tables("740_053") Is Nothing Then
                    ' The typed table built from the scratch table takes only its name here. Its
                    ' columns arrive with the Merge below, because MissingSchemaAction.Add adds
                    ' any schema the target lacks.
                    Me.Tables.Add(New _740_053DataTable(dsTmp.Tables("740_053")))
                End If

                Me.DataSetName = dsTmp.DataSetName
                Me.EnforceConstraints = dsTmp.EnforceConstraints
                ' Passing False for preserveChanges lets the merged schema overwrite what is
                ' already in this DataSet.
                Me.Merge(dsTmp, False, System.Data.MissingSchemaAction.Add)
                ' The table was added by name rather than through InitClass, so the field and the
                ' column references must be bound now. Without this, _740_053 would return
                ' Nothing.
                Me.InitVars()
            Else
                Me.InitClass()
            End If
            ' Reads the remaining serialized content from info once the schema is in place, so the
            ' loaded values land in the typed columns.
            Me.GetSerializationData(info, context)
        End Sub

        ''' <summary>
        ''' Rebinds dt740_053 by name and then lets the table rebind its column fields. If no table
        ''' named "740_053" exists, the field stays Nothing and the table step is skipped.
        ''' </summary>
        Friend Sub InitVars()
            Me.dt740_053 = CType(Me.Tables("740_053"), _740_053DataTable)
            If Not Me.dt740_053 Is Nothing Then
                Me.dt740_053.InitVars()
            End If
        End Sub

        Private Sub InitClass()
            Me.DataSetName = "ds740_053"
            Me.EnforceConstraints = True

            ' EnforceConstraints is set to True first, so the unique key added by the table's
            ' InitClass is checked from the first row on.
            Me.dt740_053 = New _740_053DataTable
            Me.Tables.Add(Me.dt740_053)
        End Sub

        ''' <summary>
        ''' Both overrides return False, so the Tables and Relations collections are not persisted
        ''' as properties; the typed class rebuilds them itself.
        ''' </summary>
        Protected Overrides Function ShouldSerializeTables() As Boolean
            Return False
        End Function

        Protected Overrides Function ShouldSerializeRelations() As Boolean
            Return False
        End Function

        ''' <summary>
        ''' Returns the first table whose runtime type is exactly objtype, or Nothing if none
        ''' matches. A subclass of objtype does not match, because the comparison is Type equality.
        ''' A matching table that does not derive from DataTableBase throws InvalidCastException on
        ''' the cast.
        ''' </summary>
        Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
            Dim tb As DataTable
            For Each tb In Me.Tables
                If Object.Equals(tb.GetType, objtype) Then
                    Return CType(tb, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
                End If
            Next
            Return Nothing
        End Function

    Public ReadOnly Property _740_053() As _740_053DataTable
        Get
            Return Me.dt740_053
        End Get
    End Property

    ''' <summary>
    ''' MyBase.Clone returns an instance of this same type with the schema copied but no rows.
    ''' InitVars then re-reads the table from the clone's own Tables collection, so the clone's
    ''' _740_053 property returns its own table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_053 = CType(MyBase.Clone, ds740_053)
        cln.InitVars()
        Return cln
    End Function


    ''' <summary>
    ''' Typed table with ten columns. Its column fields are filled by InitClass when the table is
    ''' built in code, or by InitVars when the columns came from a merge or a clone.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _740_053DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcKeyMemo As DataColumn
        Private dcDescr As DataColumn
        Private dcLenDoc As DataColumn
        Private dcMemoText As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn

        ''' <summary>
        ''' Builds the columns itself. The base properties set here are repeated, value for value,
        ''' in the other constructor, so both ways of creating the table carry the same settings.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_053")
            Me.InitClass()
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Uses only the table name of the given DataTable and creates no columns. It relies on the
        ''' caller merging the schema in and calling InitVars afterwards.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Columns are looked up by name. A name that is absent leaves its field Nothing, and that
        ''' row property then fails when it is used.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = Me.Columns("FLAG")
            Me.dcDatVar = Me.Columns("DatVar")
            Me.dcOraVar = Me.Columns("OraVar")
            Me.dcFlagEdit = Me.Columns("FlagEdit")
            Me.dcKeyMemo = Me.Columns("KeyMemo")
            Me.dcDescr = Me.Columns("Descr")
            Me.dcLenDoc = Me.Columns("LenDoc")
            Me.dcMemoText = Me.Columns("MemoText")
            Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
        End Sub

        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength makes ADO.NET reject longer strings on assignment. For example, a
            ' 7-character value in DatVar (limit 6) throws ArgumentException. MemoText sets no
            ' limit.
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(Me.dcFlagEdit)
            Me.dcKeyMemo = New DataColumn("KeyMemo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcKeyMemo.MaxLength = 17
            ' Only KeyMemo carries the "PK" extended property, although Sys_NumArc is also part of
            ' the key constraint below.
            Me.dcKeyMemo.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcKeyMemo)
            Me.dcDescr = New DataColumn("Descr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDescr.MaxLength = 30
            Me.Columns.Add(Me.dcDescr)
            Me.dcLenDoc = New DataColumn("LenDoc", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLenDoc)
            Me.dcMemoText = New DataColumn("MemoText", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcMemoText)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_Identity may never be null and is numbered automatically. With seed 1 and step
            ' 1, successive new rows get 1, 2, 3 and so on.
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)
            ' The final True makes this pair the table's primary key. As a result, Rows.Find in
            ' FindByKey works, and adding a second row with the same KeyMemo and Sys_NumArc throws
            ' ConstraintException while EnforceConstraints is True.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_053", New DataColumn() {Me.dcKeyMemo, Me.dcSys_NumArc}, True))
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

    Public ReadOnly Property KeyMemoColumn() As DataColumn
        Get
            Return Me.dcKeyMemo
        End Get
    End Property

    Public ReadOnly Property DescrColumn() As DataColumn
        Get
            Return Me.dcDescr
        End Get
    End Property

    Public ReadOnly Property LenDocColumn() As DataColumn
        Get
            Return Me.dcLenDoc
        End Get
    End Property

    Public ReadOnly Property MemoTextColumn() As DataColumn
        Get
            Return Me.dcMemoText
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

    ''' <summary>
    ''' Counts every row in the Rows collection, including rows marked Deleted.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
        Get
            Return Me.Rows.Count
        End Get
    End Property

        ''' <summary>
        ''' An index outside 0 to Count minus 1 throws from the Rows collection. The cast succeeds
        ''' because NewRowFromBuilder makes every row a _740_053Row.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_053Row
            Get
                Return CType(Me.Rows(index), _740_053Row)
            End Get
        End Property

        ''' <summary>
        ''' As with the DataSet's Clone, the copy's column fields must be rebound to its own
        ''' columns.
        ''' </summary>
        Public Overloads Overrides Function Clone() As DataTable
            Dim cln As _740_053DataTable = CType(MyBase.Clone, _740_053DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The new row is detached. It is not in Rows until it is passed to Add_740_053Row.
        ''' </summary>
        Public Function New_740_053Row() As _740_053Row
            Return CType(Me.NewRow, _740_053Row)
        End Function

        Public Sub Remove_740_053Row(ByVal row As _740_053Row)
            ' Rows.Remove takes the row out of the collection entirely, in the same way as Delete
            ' followed by AcceptChanges, so no pending delete remains.
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_740_053Row(ByVal row As _740_053Row)
            ' The key constraint is checked on this call. A row already belonging to a table is
            ' rejected.
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the Rows collection directly, so each item is a _740_053Row typed as Object.
        ''' </summary>
        Public Overloads Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Called by NewRow, so every row this table creates is of the typed row class.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_053Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_053Row)
        End Function

        ''' <summary>
        ''' Values must follow the key order, KeyMemo then Sys_NumArc. The method returns Nothing
        ''' when no row matches both values.
        ''' </summary>
        Public Function FindByKey(ByVal KeyMemo As System.String, ByVal Sys_NumArc As System.String) As _740_053Row
            Return CType(Me.Rows.Find(New Object() {KeyMemo, Sys_NumArc}), _740_053Row)
        End Function

    End Class


    ''' <summary>
    ''' Typed row. Each property reads and writes its column through the base helpers, passing the
    ''' column name along with the value.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_053Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt740_053 As _740_053DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The owning table is cached once at construction, so every property goes through the
            ' column fields of that table.
            Me.dt740_053 = CType(Me.Table, _740_053DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(dt740_053.FLAGColumn), dt740_053.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_053.FLAGColumn), Value, dt740_053.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(dt740_053.DatVarColumn), dt740_053.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_053.DatVarColumn), Value, dt740_053.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(dt740_053.OraVarColumn), dt740_053.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_053.OraVarColumn), Value, dt740_053.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(dt740_053.FlagEditColumn), dt740_053.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_053.FlagEditColumn), Value, dt740_053.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property KeyMemo() As String
            Get
                Return Me.GetFieldString(Me(dt740_053.KeyMemoColumn), dt740_053.KeyMemoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_053.KeyMemoColumn), Value, dt740_053.KeyMemoColumn.ColumnName)
            End Set
        End Property

        Public Property Descr() As String
            Get
                Return Me.GetFieldString(Me(dt740_053.DescrColumn), dt740_053.DescrColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_053.DescrColumn), Value, dt740_053.DescrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' LenDoc and Sys_Identity are the only integer columns, so they use GetFieldInt, while the
        ''' other properties use GetFieldString.
        ''' </summary>
        Public Property LenDoc() As Integer
            Get
                Return Me.GetFieldInt(Me(dt740_053.LenDocColumn), dt740_053.LenDocColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt740_053.LenDocColumn), Value, dt740_053.LenDocColumn.ColumnName)
            End Set
        End Property

        Public Property MemoText() As String
            Get
                Return Me.GetFieldString(Me(dt740_053.MemoTextColumn), dt740_053.MemoTextColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_053.MemoTextColumn), Value, dt740_053.MemoTextColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(dt740_053.Sys_NumArcColumn), dt740_053.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt740_053.Sys_NumArcColumn), Value, dt740_053.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(dt740_053.Sys_IdentityColumn), dt740_053.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt740_053.Sys_IdentityColumn), Value, dt740_053.Sys_IdentityColumn.ColumnName)
            End Set
        End Property


    End Class

End Class
