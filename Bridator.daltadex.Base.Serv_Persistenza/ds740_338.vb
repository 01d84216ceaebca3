Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Option Strict Off above allows GetTabellaByType to return a DataTable where a DataTableBase is
''' declared, with the narrowing cast done at run time.
''' </summary>
<Serializable(), DebuggerStepThrough()> Public Class ds740_338
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference behind the _740_338 property. It is Nothing after InitVars if the set has
    ''' no table named "740_338".
    ''' </summary>
    Private dt740_338 As _740_338DataTable

    ''' <summary>
    ''' A fresh set gets its schema from InitClass. The deserialization constructor below does not
    ''' call InitClass when a schema is present.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ' Used for deserialization
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context _
                    As System.Runtime.Serialization.StreamingContext)

        ' The schema arrives as an XML string. Its presence decides between rebuilding the tables
        ' from it and building the default schema.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        If (strSchema IsNot Nothing) Then
            Dim dsTemp As New DataSet
            dsTemp.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' The typed table is added before Merge, so Merge fills this _740_338DataTable instead
            ' of creating a plain DataTable under the same name. Its New(DataTable) constructor
            ' copies only the name, so at this point it has no columns.
            If (dsTemp.Tables("740_338") IsNot Nothing) Then
                Me.Tables.Add(New _740_338DataTable(dsTemp.Tables("740_338")))
            End If


            Me.DataSetName = dsTemp.DataSetName
            Me.EnforceConstraints = dsTemp.EnforceConstraints
            ' MissingSchemaAction.Add copies the columns and constraints from the temporary set
            ' into the empty typed table. The column fields can be bound only after this step.
            Me.Merge(dsTemp, False, System.Data.MissingSchemaAction.Add)
            ' Binds the table field and the table's column fields to the columns that Merge has
            ' just created.
            InitVars()
        Else
            ' With no schema in the stream, the default columns and key are built, as in the
            ' public constructor.
            InitClass()
        End If
        ' Loads the serialized row data into the tables prepared above. It must run last, because
        ' the tables need their columns first.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Binds the cached fields by table and column name. It is needed whenever the tables come from
    ''' somewhere other than InitClass. If the table is missing, the field stays Nothing and the
    ''' table-level binding is skipped.
    ''' </summary>
    Friend Sub InitVars()
        dt740_338 = CType(Me.Tables("740_338"), _740_338DataTable)

        If (dt740_338 IsNot Nothing) Then
            dt740_338.InitVars()
        End If

    End Sub ' InitVars
    ''' <summary>
    ''' Builds the default schema: the set is named "ds740_338", constraints are enforced, and the
    ''' table's own InitClass creates its columns and key.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_338"
        Me.EnforceConstraints = True
        dt740_338 = New _740_338DataTable()
        Me.Tables.Add(dt740_338)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection out of the DataSet's own property serialization.
    ''' Table contents go through the schema and data path that the deserialization constructor
    ''' reads.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as for Tables: the Relations collection is not emitted as a property.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly; a base type does not
    ''' match. For example, GetType(_740_338DataTable) finds the table, while GetType(DataTableBase)
    ''' returns Nothing. An empty set also returns Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim curTable As DataTable
        For Each curTable In Me.Tables
            If curTable.GetType.Equals(objtype) Then
                Return curTable
            End If

        Next

        Return Nothing
    End Function

    Public ReadOnly Property _740_338() As _740_338DataTable
        Get
            Return dt740_338
        End Get
    End Property

    ''' <summary>
    ''' MyBase.Clone copies the schema into a new ds740_338. InitVars then points the clone's cached
    ''' field at the clone's own table, so _740_338 on the copy returns the copy's table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet

        Dim cln As ds740_338 = CType(MyBase.Clone, ds740_338)
        cln.InitVars()
        Return cln

    End Function


    ''' <summary>
    ''' Typed table for "740_338". The twelve column fields are filled either by InitClass, which
    ''' creates the columns, or by InitVars, which looks up existing columns by name. The row
    ''' properties read these fields directly, so they must be set before any row is used.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _740_338DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcTipo As DataColumn
        Private dcImporto As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' This constructor builds the full schema through InitClass, then sets the base-class
        ''' attributes NomeDatabase, YearForDbUnico, Schema, OrdineAggiornamento and ProgramNs.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_338")
            InitClass()
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Takes only the name of the given table and sets the same base attributes as above. It
        ''' creates no columns, so its column fields stay Nothing until columns are merged in and
        ''' InitVars runs.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub
        ''' <summary>
        ''' Each lookup is by exact column name. A column absent from the schema leaves its field
        ''' Nothing, and the matching row property then fails when used.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcTipo = Me.Columns("Tipo")
            dcImporto = Me.Columns("Importo")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

        ' Salva i riferimenti alle colonne nelle variabili  
        Private Sub InitClass()
            ' MaxLength makes an assignment of a longer string throw. For example, "AB" into FLAG
            ' (limit 1) is rejected.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' Only these three key columns carry the "PK" extended property. Sys_NumArc and
            ' Sys_Identity join the key below without it.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)
            ' Tipo is Int16 and Importo is Int64. Neither has a length limit or a null rule here.
            dcTipo = New DataColumn("Tipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTipo)
            dcImporto = New DataColumn("Importo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImporto)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)

            ' Sys_Identity numbers rows by itself: seed 1 and step 1 give 1, 2, 3 to rows created
            ' in turn. Because it is part of the key, rows can repeat the other four key values.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)

            ' Sys_NumDic does not allow nulls and has no default or auto-increment, so a value
            ' must be set before the row can pass the null check.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)

            ' The final True makes these five columns the table's primary key. This also forbids
            ' nulls in all of them, and it is what Rows.Find in FindByKey searches. A duplicate
            ' five-value combination is rejected when the row is added or changed.
            Dim pk As UniqueConstraint = New UniqueConstraint("Uqc740_338", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True)
            Me.Constraints.Add(pk)
        End Sub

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
        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property
        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property
        Public ReadOnly Property TipoColumn() As DataColumn
            Get
                Return dcTipo
            End Get
        End Property
        Public ReadOnly Property ImportoColumn() As DataColumn
            Get
                Return dcImporto
            End Get
        End Property
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property



        ''' <summary>
        ''' Counts every row in the collection, including rows marked Deleted and not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast succeeds for every row because NewRowFromBuilder creates only _740_338Row
        ''' objects. An out-of-range index throws from Rows.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_338Row
            Get
                Return CType(Me.Rows(index), _740_338Row)
            End Get
        End Property

        ''' <summary>
        ''' The base clone has no rows. InitVars rebinds the clone's column fields by name, so its
        ''' rows do not use the original table's columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable

            Dim cln As _740_338DataTable = CType(MyBase.Clone, _740_338DataTable)
            cln.InitVars()
            Return cln

        End Function

        ''' <summary>
        ''' The row is created through NewRowFromBuilder and is detached. It is not in the table
        ''' until Add_740_338Row is called.
        ''' </summary>
        Public Function New_740_338Row() As _740_338Row
            Return CType(Me.NewRow, _740_338Row)
        End Function

        ''' <summary>
        ''' Rows.Remove drops the row outright instead of marking it Deleted, so change tracking
        ''' keeps no deleted row for it.
        ''' </summary>
        Public Sub Remove_740_338Row(ByVal row As _740_338Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the primary key, the MaxLength limits and the non-null columns. If a check
        ''' fails, the row is rejected with an exception.
        ''' </summary>
        Public Sub Add_740_338Row(ByVal row As _740_338Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Lets For Each run over the table. The items are DataRow references that can be cast to
        ''' _740_338Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataTable calls this for every new row, which makes every row in the table typed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_338Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_338Row)
        End Function

        ''' <summary>
        ''' The values must follow the key's column order: ChiavePadreDic, ChiavePadreCustom,
        ''' ChiaveCustom, Sys_NumArc, Sys_Identity. It returns Nothing when no row matches, and
        ''' Rows.Find throws if the table has no primary key.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As System.Int32) As _740_338Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_338Row)
        End Function

    End Class ' end of 740_338DataTable


    <DebuggerStepThrough()> Public Class _740_338Row
        Inherits DataRowBase

        ''' <summary>
        ''' The owning table is cast once at construction, so the property accessors can reach its
        ''' typed column fields.
        ''' </summary>
        Private dt740_338 As _740_338DataTable

        ''' <summary>
        ''' Me.Table is set by the row builder, so the owning table is known here, before the row is
        ''' added to it.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_338 = CType(Me.Table, _740_338DataTable)
        End Sub

        Public Property FLAG() As System.String
            Get
                Dim dc As DataColumn = dt740_338.FLAGColumn
                Dim o As Object = Me.Item(dc)
                Dim rc As String = Me.GetFieldString(o, dt740_338.FLAGColumn.ColumnName)
                ' o is written back only when the read changed it. Such a write is an assignment
                ' to the row: it raises the column change events and is subject to the column's
                ' rules like any set.
                If Not Object.Equals(Me.Item(dc), o) Then Me.Item(dc) = o
                Return rc
            End Get
            Set(ByVal value As System.String)
                Dim dc As DataColumn = dt740_338.FLAGColumn
                Dim o As Object = Me.Item(dc)
                ' SetField receives the cell's current value in o together with the new value.
                ' Whatever o holds afterwards is what is stored.
                Me.SetField(o, value, dt740_338.FLAGColumn.ColumnName)
                Me.Item(dc) = o
            End Set
        End Property

        Public Property DatVar() As System.String
            Get
                Dim dc As DataColumn = dt740_338.DatVarColumn
                Dim o As Object = Me.Item(dc)
                Dim rc As String = Me.GetFieldString(o, dt740_338.DatVarColumn.ColumnName)
                If Not Object.Equals(Me.Item(dc), o) Then Me.Item(dc) = o
                Return rc
            End Get
            Set(ByVal value As System.String)
                Dim dc As DataColumn = dt740_338.DatVarColumn
                Dim o As Object = Me.Item(dc)
                Me.SetField(o, value, dt740_338.DatVarColumn.ColumnName)
                Me.Item(dc) = o
            End Set
        End Property

        Public Property OraVar() As System.String
            Get
                Dim dc As DataColumn = dt740_338.OraVarColumn
                Dim o As Object = Me.Item(dc)
                Dim rc As String = Me.GetFieldString(o, dt740_338.OraVarColumn.ColumnName)
                If Not Object.Equals(Me.Item(dc), o) Then Me.Item(dc) = o
                Return rc
            End Get
            Set(ByVal value As System.String)
                Dim dc As DataColumn = dt740_338.OraVarColumn
                Dim o As Object = Me.Item(dc)
                Me.SetField(o, value, dt740_338.OraVarColumn.ColumnName)
                Me.Item(dc) = o
            End Set
        End Property

        Public Property FlagEdit() As System.String
            Get
                Dim dc As DataColumn = dt740_338.FlagEditColumn
                Dim o As Object = Me.Item(dc)
                Dim rc As String = Me.GetFieldString(o, dt740_338.FlagEditColumn.ColumnName)
                If Not Object.Equals(Me.Item(dc), o) Then Me.Item(dc) = o
                Return rc
            End Get
            Set(ByVal value As System.String)
                Dim dc As DataColumn = dt740_338.FlagEditColumn
                Dim o As Object = Me.Item(dc)
                Me.SetField(o, value, dt740_338.FlagEditColumn.ColumnName)
                Me.Item(dc) = o
            End Set
        End Property

        Public Property ChiavePadreDic() As System.String
            Get
                Dim dc As DataColumn = dt740_338.ChiavePadreDicColumn
                Dim o As Object = Me.Item(dc)
                Dim rc As String = Me.GetFieldString(o, dt740_338.ChiavePadreDicColumn.ColumnName)
                If Not Object.Equals(Me.Item(dc), o) Then Me.Item(dc) = o
                Return rc
            End Get
            Set(ByVal value As System.String)
                Dim dc As DataColumn = dt740_338.ChiavePadreDicColumn
                Dim o As Object = Me.Item(dc)
                Me.SetField(o, value, dt740_338.ChiavePadreDicColumn.ColumnName)
                Me.Item(dc) = o
            End Set
        End Property

        Public Property ChiavePadreCustom() As System.String
            Get
                Dim dc As DataColumn = dt740_338.ChiavePadreCustomColumn
                Dim o As Object = Me.Item(dc)
                Dim rc As String = Me.GetFieldString(o, dt740_338.ChiavePadreCustomColumn.ColumnName)
                If Not Object.Equals(Me.Item(dc), o) Then Me.Item(dc) = o
                Return rc
            End Get
            Set(ByVal value As System.String)
                Dim dc As DataColumn = dt740_338.ChiavePadreCustomColumn
                Dim o As Object = Me.Item(dc)
                Me.SetField(o, value, dt740_338.ChiavePadreCustomColumn.ColumnName)
                Me.Item(dc) = o
            End Set
        End Property

        Public Property ChiaveCustom() As System.String
            Get
                Dim dc As DataColumn = dt740_338.ChiaveCustomColumn
                Dim o As Object = Me.Item(dc)
                Dim rc As String = Me.GetFieldString(o, dt740_338.ChiaveCustomColumn.ColumnName)
                If Not Object.Equals(Me.Item(dc), o) Then Me.Item(dc) = o
                Return rc
            End Get
            Set(ByVal value As System.String)
                Dim dc As DataColumn = dt740_338.ChiaveCustomColumn
                Dim o As Object = Me.Item(dc)
                Me.SetField(o, value, dt740_338.ChiaveCustomColumn.ColumnName)
                Me.Item(dc) = o
            End Set
        End Property

        Public Property Tipo() As System.Int16
            Get
                Dim dc As DataColumn = dt740_338.TipoColumn
                Dim o As Object = Me.Item(dc)
                Dim rc As Short = Me.GetFieldShort(o, dt740_338.TipoColumn.ColumnName)
                If Not Object.Equals(Me.Item(dc), o) Then Me.Item(dc) = o
                Return rc
            End Get
            Set(ByVal value As System.Int16)
                ' Tipo is checked against the text "0|1|2". For Int16 values, only 0, 1 and 2
                ' appear in it. For example, setting 3 shows a message box and leaves the cell
                ' unchanged, with no exception raised.
                If Not "0|1|2".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Tipo della tabella 740_338", value.ToString))
                    Exit Property
                End If

                Dim dc As DataColumn = dt740_338.TipoColumn
                Dim o As Object = Me.Item(dc)
                Me.SetField(o, value, dt740_338.TipoColumn.ColumnName)
                Me.Item(dc) = o
            End Set
        End Property

        Public Property Importo() As System.Int64
            Get
                Dim dc As DataColumn = dt740_338.ImportoColumn
                Dim o As Object = Me.Item(dc)
                ' The parameterless Importo always passes False, so it returns the same value as
                ' Importo(False).
                Dim rc As Long = Me.GetFieldlong(o, dt740_338.ImportoColumn.ColumnName, False)
                If Not Object.Equals(Me.Item(dc), o) Then Me.Item(dc) = o
                Return rc
            End Get
            Set(ByVal value As System.Int64)
                Dim dc As DataColumn = dt740_338.ImportoColumn
                Dim o As Object = Me.Item(dc)
                Me.SetField(o, value, dt740_338.ImportoColumn.ColumnName)
                Me.Item(dc) = o
            End Set
        End Property

        ''' <summary>
        ''' Same read as Importo, but the caller chooses the flag passed to GetFieldlong. It has no
        ''' setter.
        ''' </summary>
        Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As System.Int64
            Get
                Dim dc As DataColumn = dt740_338.ImportoColumn
                Dim o As Object = Me.Item(dc)
                Dim rc As Long = Me.GetFieldlong(o, dt740_338.ImportoColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me.Item(dc), o) Then Me.Item(dc) = o
                Return rc
            End Get
        End Property

        Public Property Sys_NumArc() As System.String
            Get
                Dim dc As DataColumn = dt740_338.Sys_NumArcColumn
                Dim o As Object = Me.Item(dc)
                Dim rc As String = Me.GetFieldString(o, dt740_338.Sys_NumArcColumn.ColumnName)
                If Not Object.Equals(Me.Item(dc), o) Then Me.Item(dc) = o
                Return rc
            End Get
            Set(ByVal value As System.String)
                Dim dc As DataColumn = dt740_338.Sys_NumArcColumn
                Dim o As Object = Me.Item(dc)
                Me.SetField(o, value, dt740_338.Sys_NumArcColumn.ColumnName)
                Me.Item(dc) = o
            End Set
        End Property

        ''' <summary>
        ''' Setting Sys_Identity by hand overrides the auto-increment value and can collide with
        ''' another row's key.
        ''' </summary>
        Public Property Sys_Identity() As System.Int32
            Get
                Dim dc As DataColumn = dt740_338.Sys_IdentityColumn
                Dim o As Object = Me.Item(dc)
                Dim rc As Integer = Me.GetFieldInt(o, dt740_338.Sys_IdentityColumn.ColumnName)
                If Not Object.Equals(Me.Item(dc), o) Then Me.Item(dc) = o
                Return rc
            End Get
            Set(ByVal value As System.Int32)
                Dim dc As DataColumn = dt740_338.Sys_IdentityColumn
                Dim o As Object = Me.Item(dc)
                Me.SetField(o, value, dt740_338.Sys_IdentityColumn.ColumnName)
                Me.Item(dc) = o
            End Set
        End Property

        ''' <summary>
        ''' Because the column rejects nulls, this must be assigned on each new row before the row
        ''' is added.
        ''' </summary>
        Public Property Sys_NumDic() As System.Int32
            Get
                Dim dc As DataColumn = dt740_338.Sys_NumDicColumn
                Dim o As Object = Me.Item(dc)
                Dim rc As Integer = Me.GetFieldInt(o, dt740_338.Sys_NumDicColumn.ColumnName)
                If Not Object.Equals(Me.Item(dc), o) Then Me.Item(dc) = o
                Return rc
            End Get
            Set(ByVal value As System.Int32)
                Dim dc As DataColumn = dt740_338.Sys_NumDicColumn
                Dim o As Object = Me.Item(dc)
                Me.SetField(o, value, dt740_338.Sys_NumDicColumn.ColumnName)
                Me.Item(dc) = o
            End Set
        End Property

    End Class ' end of 740_338Row


End Class ' end of 740_338DataSet
