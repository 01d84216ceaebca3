' Typed ADO.NET data-set code. It adds column accessors to the _740_187Row row class and defines
' ds740_188, which owns a single "740_188" table whose rows are _740_188Row objects. Each row
' property reads or writes its column through the DataRowBase helpers (GetFieldString,
' GetFieldInt, GetFieldShort, GetFieldlong, SetField), using the DataColumn objects that the table
' caches in its dc fields. Those cached columns are set by InitClass when the table builds its own
' schema, and by InitVars when the columns come from a schema or a clone, so InitVars must run
' after the columns exist.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_187
    Inherits DataSetBase

    Partial Public Class _740_187Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Getter passes False as the third GetFieldlong argument, while the read-only overload
        ''' below lets the caller choose that flag.
        ''' </summary>
        Property N4_DiCuiNoUti() As Long
            Get
                Return GetFieldlong(Me(dt740_187.N4_DiCuiNoUtiColumn), dt740_187.N4_DiCuiNoUtiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_187.N4_DiCuiNoUtiColumn), Value, dt740_187.N4_DiCuiNoUtiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload of N4_DiCuiNoUti that forwards bolNegative to GetFieldlong instead of
        ''' the fixed False used by the plain property.
        ''' </summary>
        ReadOnly Property N4_DiCuiNoUti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_187.N4_DiCuiNoUtiColumn), dt740_187.N4_DiCuiNoUtiColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Every remaining accessor of this row reads through Me(column) and writes through
        ''' SetField, passing the column name alongside the column value.
        ''' </summary>
        Property ForzaQuadro() As String
            Get
                Return GetFieldString(Me(dt740_187.ForzaQuadroColumn), dt740_187.ForzaQuadroColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_187.ForzaQuadroColumn), Value, dt740_187.ForzaQuadroColumn.ColumnName)
            End Set
        End Property
        Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt740_187.Sys_NumArcColumn), dt740_187.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_187.Sys_NumArcColumn), Value, dt740_187.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sys_Identity is exposed with a setter here, so code can overwrite the identity value on
        ''' a _740_187Row.
        ''' </summary>
        Property Sys_Identity() As Int32
            Get
                Return GetFieldInt(Me(dt740_187.Sys_IdentityColumn), dt740_187.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(dt740_187.Sys_IdentityColumn), Value, dt740_187.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        Property Sys_NumDic() As Int32
            Get
                Return GetFieldInt(Me(dt740_187.Sys_NumDicColumn), dt740_187.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(dt740_187.Sys_NumDicColumn), Value, dt740_187.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class

''' <summary>
''' Typed data set holding one "740_188" table, with a serialization constructor that rebuilds the
''' table from an embedded XML schema.
''' </summary>
<System.Diagnostics.DebuggerStepThrough()>
<Serializable()>
Public Class ds740_188
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    ''' <summary>
    ''' Cached reference to the "740_188" table, returned by the _740_188 property; InitClass and
    ''' InitVars set it, and Clone refreshes it on the copy.
    ''' </summary>
    Private dt740_188 As _740_188DataTable

    ''' <summary>
    ''' A new, empty instance builds its schema from code through InitClass.
    ''' </summary>
    Sub New()

        InitClass()

    End Sub

    ''' <summary>
    ''' Deserialization constructor: it rebuilds the schema from the "XmlSchema" entry when one is
    ''' present, and otherwise falls back to the schema built in code.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        ' Without a stored schema, the Else branch creates the columns through InitClass.
        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The table is added by name before Merge, so Merge fills this typed table rather than
            ' adding a plain DataTable; the table constructor used here creates no columns itself.
            If Not (ds.Tables("740_188") Is Nothing) Then Me.Tables.Add(New _740_188DataTable(ds.Tables("740_188")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies the schema's columns into the typed table, which is
            ' why InitVars can only run after this call.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        ' Loads the serialized row data into the schema that is now in place.
        Me.GetSerializationData(info, context)

    End Sub


    ''' <summary>
    ''' Rebinds dt740_188 to the table found by name. If no "740_188" table exists, the field stays
    ''' Nothing and the table's column fields are not touched.
    ''' </summary>
    Friend Overloads Sub InitVars()
        dt740_188 = DirectCast(MyBase.Tables("740_188"), _740_188DataTable)
        If Not dt740_188 Is Nothing Then dt740_188.InitVars()
    End Sub

    ''' <summary>
    ''' Code-built schema: names the set, turns constraint checking on, and adds a table whose own
    ''' InitClass creates the columns and the key.
    ''' </summary>
    Private Overloads Sub InitClass()
        Me.DataSetName = "ds740_188"
        Me.EnforceConstraints = True

        dt740_188 = New _740_188DataTable()
        Me.Tables.Add(dt740_188)
    End Sub

    ''' <summary>
    ''' Returning False reports that the Tables property need not be persisted;
    ''' ShouldSerializeRelations below does the same for Relations.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Linear search over Tables that returns the first table whose runtime type is exactly
    ''' objtype, or Nothing when none matches.
    ''' </summary>
    Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Tables
            ' "Is" compares Type objects, so a table of a derived type does not match a base-type
            ' argument.
            If dt.GetType Is objtype Then
                Return dt
            End If
        Next
        Return Nothing
    End Function


    ''' <summary>
    ''' Typed row for the "740_188" table; each property maps one column to a .NET type via the
    ''' base-class field helpers.
    ''' </summary>
    <DebuggerStepThroughAttribute()> _
    Public Class _740_188Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Owning table cast once in the constructor, so property accessors can reach the typed
        ''' column references without a cast on each call.
        ''' </summary>
        Private dt740_188 As _740_188DataTable

        ''' <summary>
        ''' Only the table's NewRowFromBuilder calls this, through NewRow, which is why the cast of
        ''' Table always yields a _740_188DataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_188 = CType(Table, _740_188DataTable)
        End Sub

        Property FLAG() As String
            Get
                Return GetFieldString(Me(dt740_188.FLAGColumn), dt740_188.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_188.FLAGColumn), Value, dt740_188.FLAGColumn.ColumnName)
            End Set
        End Property

        Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(dt740_188.ChiavePadreColumn), dt740_188.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_188.ChiavePadreColumn), Value, dt740_188.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt740_188.ChiaveCustomColumn), dt740_188.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_188.ChiaveCustomColumn), Value, dt740_188.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Property ChiaveMov() As String
            Get
                Return GetFieldString(Me(dt740_188.ChiaveMovColumn), dt740_188.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_188.ChiaveMovColumn), Value, dt740_188.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Int16 column, read through GetFieldShort.
        ''' </summary>
        Property P59_NRata() As Int16
            Get
                Return GetFieldShort(Me(dt740_188.P59_NRataColumn), dt740_188.P59_NRataColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt740_188.P59_NRataColumn), Value, dt740_188.P59_NRataColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long accessor that passes False to GetFieldlong; the overload below takes that flag from
        ''' the caller.
        ''' </summary>
        Property P59_Importo() As Long
            Get
                Return GetFieldlong(Me(dt740_188.P59_ImportoColumn), dt740_188.P59_ImportoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_188.P59_ImportoColumn), Value, dt740_188.P59_ImportoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that forwards the caller's bolNegative flag to GetFieldlong.
        ''' </summary>
        ReadOnly Property P59_Importo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_188.P59_ImportoColumn), dt740_188.P59_ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property


        Property E59_ImpRata() As Long
            Get
                Return GetFieldlong(Me(dt740_188.E59_ImpRataColumn), dt740_188.E59_ImpRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_188.E59_ImpRataColumn), Value, dt740_188.E59_ImpRataColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property E59_ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_188.E59_ImpRataColumn), dt740_188.E59_ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Backed by the auto-increment column, so a newly added row already has a value here
        ''' before anything is assigned.
        ''' </summary>
        Property Sys_Identity() As Int32
            Get
                Return GetFieldInt(Me(dt740_188.Sys_IdentityColumn), dt740_188.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(dt740_188.Sys_IdentityColumn), Value, dt740_188.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Property Sys_ProcessId() As Int32
            Get
                Return GetFieldInt(Me(dt740_188.Sys_ProcessIdColumn), dt740_188.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(dt740_188.Sys_ProcessIdColumn), Value, dt740_188.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property

        Property Sys_UserNumber() As Int32
            Get
                Return GetFieldInt(Me(dt740_188.Sys_UserNumberColumn), dt740_188.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(dt740_188.Sys_UserNumberColumn), Value, dt740_188.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Typed table: it defines the columns, the composite key and row creation, and it enumerates
    ''' its rows as an IEnumerable.
    ''' </summary>
    <DebuggerStepThroughAttribute()> _
    Public Class _740_188DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcP59_NRata As DataColumn
        Private dcP59_Importo As DataColumn
        Private dcE59_ImpRata As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn

        ''' <summary>
        ''' Builds the full schema through InitClass, then sets the DataTableBase properties.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_188")
            InitClass()
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub
        ''' <summary>
        ''' Copies only the table name and sets the same base properties, without creating columns;
        ''' the caller must add them (as Merge does) and then call InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub


        ''' <summary>
        ''' Looks up each column by name. A column missing from the table leaves its field Nothing,
        ''' and any row property that uses it will then fail.
        ''' </summary>
        Friend Overloads Sub InitVars()
            dcFLAG = Me.Columns("FLAG")
            dcChiavePadre = Me.Columns("ChiavePadre")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcChiaveMov = Me.Columns("ChiaveMov")
            dcP59_NRata = Me.Columns("P59_NRata")
            dcP59_Importo = Me.Columns("P59_Importo")
            dcE59_ImpRata = Me.Columns("E59_ImpRata")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_ProcessId = Me.Columns("Sys_ProcessId")
            dcSys_UserNumber = Me.Columns("Sys_UserNumber")
        End Sub

        ''' <summary>
        ''' Column order here is the order of the row's field array. MaxLength makes the table
        ''' reject longer strings; for example, a five-character ChiavePadre exceeds its limit of 4
        ''' and raises an ArgumentException.
        ''' </summary>
        Private Overloads Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(String), vbNullString, MappingType.Element)
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), vbNullString, MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' Marks the column as part of the key in ExtendedProperties. The key the table
            ' enforces comes from the UniqueConstraint at the end of this method.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadre)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), vbNullString, MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(String), vbNullString, MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveMov)
            dcP59_NRata = New DataColumn("P59_NRata", GetType(System.Int16), vbNullString, MappingType.Element)
            Me.Columns.Add(dcP59_NRata)
            dcP59_Importo = New DataColumn("P59_Importo", GetType(System.Int64), vbNullString, MappingType.Element)
            Me.Columns.Add(dcP59_Importo)
            dcE59_ImpRata = New DataColumn("E59_ImpRata", GetType(System.Int64), vbNullString, MappingType.Element)
            Me.Columns.Add(dcE59_ImpRata)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), vbNullString, MappingType.Element)
            ' Identity column: it cannot be null and numbers new rows 1, 2, 3 and so on within
            ' this table instance. It is not part of the key.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), vbNullString, MappingType.Element)
            Me.Columns.Add(dcSys_ProcessId)
            dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), vbNullString, MappingType.Element)
            Me.Columns.Add(dcSys_UserNumber)
            ' Primary-key unique constraint over five columns, so Rows.Find and FindByKey work.
            ' Two rows may share ChiavePadre, ChiaveCustom and ChiaveMov if Sys_ProcessId or
            ' Sys_UserNumber differ; a full duplicate fails on Add with a ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_188", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_ProcessId, dcSys_UserNumber}, True))
        End Sub

        ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property

        ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property

        ReadOnly Property P59_NRataColumn() As DataColumn
            Get
                Return dcP59_NRata
            End Get
        End Property

        ReadOnly Property P59_ImportoColumn() As DataColumn
            Get
                Return dcP59_Importo
            End Get
        End Property

        ReadOnly Property E59_ImpRataColumn() As DataColumn
            Get
                Return dcE59_ImpRata
            End Get
        End Property

        ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                Return dcSys_ProcessId
            End Get
        End Property

        ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                Return dcSys_UserNumber
            End Get
        End Property

        ''' <summary>
        ''' Number of rows, including rows marked Deleted but not yet removed by AcceptChanges.
        ''' </summary>
        ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional access cast to the typed row; an index outside 0 to Count-1 throws from Rows.
        ''' </summary>
        Default ReadOnly Property Item(ByVal index As Integer) As _740_188Row
            Get
                Return DirectCast(Rows(index), _740_188Row)
            End Get
        End Property


        ''' <summary>
        ''' After the base clone, InitVars points the cached column fields at the clone's own
        ''' columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_188DataTable = DirectCast(MyBase.Clone, _740_188DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The new row is detached: it is not in Rows, not checked against the key, and gets no
        ''' identity value until Add_740_188Row adds it.
        ''' </summary>
        Function New_740_188Row() As _740_188Row
            Return DirectCast(Me.NewRow, _740_188Row)
        End Function

        ''' <summary>
        ''' Removes the row outright rather than marking it Deleted, so no delete is left for a
        ''' later update to see.
        ''' </summary>
        Sub Remove_740_188Row(ByVal row As _740_188Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks MaxLength and the five-column key; a duplicate key raises a
        ''' ConstraintException and the row is not added.
        ''' </summary>
        Sub Add_740_188Row(ByVal row As _740_188Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the underlying Rows collection, so For Each over the table yields _740_188Row
        ''' objects as Object.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Hook that makes every NewRow call produce a _740_188Row instead of a plain DataRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_188Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_188Row)
        End Function

        ''' <summary>
        ''' Values must follow the key's column order (ChiavePadre, ChiaveCustom, ChiaveMov,
        ''' Sys_ProcessId, Sys_UserNumber); it returns Nothing when no row matches.
        ''' </summary>
        Public Overloads Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As Int32, ByVal Sys_UserNumber As Int32) As _740_188Row
            Return DirectCast(MyBase.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _740_188Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed access to the single table, as cached by InitClass or InitVars.
    ''' </summary>
    ReadOnly Property _740_188() As _740_188DataTable
        Get
            Return dt740_188
        End Get
    End Property

    ''' <summary>
    ''' After the base DataSet clone, InitVars rebinds dt740_188 to the clone's table, so the copy
    ''' does not point at the original's table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_188 = DirectCast(MyBase.Clone, ds740_188)
        cln.InitVars()
        Return cln
    End Function
End Class
