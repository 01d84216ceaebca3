Option Strict Off
Option Explicit On

''' <summary>
''' Serializable pairs with the protected constructor below, which rebuilds the instance from
''' SerializationInfo.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_669
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached typed reference to the single table. InitClass sets it, and InitVars rebinds it by
    ''' table name after deserialization or cloning.
    ''' </summary>
    Dim dt740_669 As _740_669DataTable

    Public Sub New()
        InitClass()
    End Sub

    'Costruttore utilizzato in GetChanges()
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String
        ' With Option Strict Off, the Object returned by GetValue is narrowed to String
        ' implicitly. "XmlSchema" is the key under which DataSet serialization stores the schema
        ' text.
        strSchema = info.GetValue("XmlSchema", GetType(System.String))

        ' With no schema, the table is built from scratch exactly as in the public constructor.
        If Not strSchema Is Nothing Then
            Dim ds As New System.Data.DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' The table is created by name only: this constructor overload adds no columns. The
            ' Merge below then brings in the columns, because MissingSchemaAction.Add copies
            ' missing schema into this data set.
            If Not ds.Tables("740_669") Is Nothing Then
                Me.Tables.Add(New _740_669DataTable(ds.Tables("740_669")))
            End If

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints

            ' This must run before InitVars, because the column fields can only be bound once
            ' Merge has added the columns.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.InitClass()
        End If

        ' Loads the serialized rows (the diffgram part) into the tables that now exist. This is
        ' why the schema had to be rebuilt first.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Re-reads the table by name. If the schema held no "740_669" table, dt740_669 stays Nothing
    ''' and the _740_669 property returns Nothing.
    ''' </summary>
    Friend Overloads Sub InitVars()
        dt740_669 = CType(Me.Tables("740_669"), _740_669DataTable)
        If Not (dt740_669 Is Nothing) Then
            dt740_669.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds740_669"
        ' With constraints enforced, the unique primary-key constraint on the table is checked
        ' whenever rows are added or changed.
        Me.EnforceConstraints = True

        dt740_669 = New _740_669DataTable()
        Me.Tables.Add(dt740_669)
    End Sub

    ''' <summary>
    ''' Returning False stops Tables and Relations from being serialized as separate members. The
    ''' table comes back through the XML schema path in the protected constructor instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Compares exact runtime types, so a subclass of objtype does not match. It returns the first
    ''' matching table, or Nothing when none matches. In this data set only _740_669DataTable can
    ''' match.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim Dt As DataTable
        For Each Dt In Me.Tables
            If Object.Equals(Dt.GetType(), objtype) Then
                Return CType(Dt, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _740_669() As _740_669DataTable
        Get
            Return Me.dt740_669
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim dsClone As ds740_669
        ' The base clone copies the schema, not the data. InitVars then points the cached field at
        ' the table held in the clone's own Tables collection.
        dsClone = CType(MyBase.Clone, ds740_669)

        dsClone.InitVars()

        Return dsClone
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_669DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column references cached for the typed accessors. InitClass fills them when it builds
        ''' the columns, and InitVars refills them by column name after cloning or deserialization.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_M As DataColumn
        Private dcM3c1Cod As DataColumn
        Private dcM3c2 As DataColumn
        Private dcM3c3 As DataColumn
        Private dcM3c4 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Used for a fresh table. It builds the columns first, then sets the framework base
        ''' properties.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_669")
            InitClass()

            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025" ' Blank se non su DB Unico
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Used when rebuilding from a schema. It creates no columns and relies on the data set's
        ''' Merge plus InitVars to supply and bind them. It sets the same base properties as the
        ''' other constructor, so both paths end up configured alike.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025" ' Blank se non su DB Unico
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Every lookup is by column name. A column missing from the table leaves its field
        ''' Nothing, and the matching row property then fails when it is used.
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
            Me.dcM3c1Cod = MyBase.Columns("M3c1Cod")
            Me.dcM3c2 = MyBase.Columns("M3c2")
            Me.dcM3c3 = MyBase.Columns("M3c3")
            Me.dcM3c4 = MyBase.Columns("M3c4")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            ' Each string column gets a MaxLength. Assigning a longer value throws. For example, a
            ' seven-character DatVar is rejected because its limit is 6.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property marks three columns for the framework. The actual primary
            ' key, declared below, also includes Sys_NumArc and Sys_Identity.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            dcCalc_M = New DataColumn("Calc_M", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_M)
            dcM3c1Cod = New DataColumn("M3c1Cod", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM3c1Cod)
            dcM3c2 = New DataColumn("M3c2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM3c2)
            dcM3c3 = New DataColumn("M3c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcM3c3)
            dcM3c4 = New DataColumn("M3c4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcM3c4.MaxLength = 1
            MyBase.Columns.Add(dcM3c4)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            ' Auto-increment with seed 1 and step 1 numbers new rows 1, 2, 3 and so on. This keeps
            ' the five-column key unique even when the other four key values repeat.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic disallows nulls but has no default or auto-increment, so a row must be
            ' given a value before Rows.Add, or the add throws.
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            ' The final True makes this constraint the table's primary key. That is what lets
            ' Rows.Find in FindByKey work, and the key values must be passed in this same column
            ' order.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_669", New System.Data.DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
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

        Public ReadOnly Property M3c1CodColumn() As DataColumn
            Get
                Return Me.dcM3c1Cod
            End Get
        End Property

        Public ReadOnly Property M3c2Column() As DataColumn
            Get
                Return Me.dcM3c2
            End Get
        End Property

        Public ReadOnly Property M3c3Column() As DataColumn
            Get
                Return Me.dcM3c3
            End Get
        End Property

        Public ReadOnly Property M3c4Column() As DataColumn
            Get
                Return Me.dcM3c4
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
        ''' Reflects the live row collection, including rows marked Deleted until AcceptChanges
        ''' removes them.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast succeeds because NewRowFromBuilder makes every row a _740_669Row. An index
        ''' outside 0..Count-1 throws from the row collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_669Row
            Get
                Return CType(Me.Rows(index), _740_669Row)
            End Get
        End Property

        Public Overrides Function Clone() As System.Data.DataTable
            Dim dtClone As _740_669DataTable
            ' The base clone creates a new instance of this type and copies its columns. InitVars
            ' is then required so the column fields refer to the clone's columns instead of this
            ' table's.
            dtClone = CType(MyBase.Clone, _740_669DataTable)
            dtClone.InitVars()
            Return dtClone
        End Function

        ''' <summary>
        ''' The row is detached until it is passed to Add_740_669Row. Its Sys_Identity is already
        ''' assigned from the auto-increment counter.
        ''' </summary>
        Public Function New_740_669Row() As _740_669Row
            Return CType(Me.NewRow, _740_669Row)
        End Function

        Public Sub Remove_740_669Row(ByVal row As _740_669Row)
            ' Remove detaches the row at once instead of marking it Deleted, so a later update
            ' does not see it as a deletion.
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_740_669Row(ByVal row As _740_669Row)
            ' Throws if the row belongs to another table or is already added. It also throws if
            ' the row breaks the primary key or leaves Sys_Identity or Sys_NumDic null.
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Overridden so that NewRow, and therefore New_740_669Row and Item, always produce the
        ''' typed row class.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _740_669Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_740_669Row)
        End Function

        ''' <summary>
        ''' Returns Nothing when no row has this exact combination of the five key values.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_669Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_669Row)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_669Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Typed reference to the owning table, taken once in the constructor, used to reach the
        ''' column objects in every accessor.
        ''' </summary>
        Private dt740_669 As _740_669DataTable

        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is already set by the DataRowBuilder here, even though the row is not yet
            ' in the table's Rows.
            Me.dt740_669 = CType(Me.Table, _740_669DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' The column name is passed alongside the raw value so the base helper can refer
                ' to the column by name.
                Return MyBase.GetFieldString(Me.Item(Me.dt740_669.FLAGColumn), Me.dt740_669.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me.Item(Me.dt740_669.FLAGColumn), value, Me.dt740_669.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_669.DatVarColumn), Me.dt740_669.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me.Item(Me.dt740_669.DatVarColumn), value, Me.dt740_669.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_669.OraVarColumn), Me.dt740_669.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me.Item(Me.dt740_669.OraVarColumn), value, Me.dt740_669.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_669.FlagEditColumn), Me.dt740_669.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me.Item(Me.dt740_669.FlagEditColumn), value, Me.dt740_669.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_669.ChiavePadreDicColumn), Me.dt740_669.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me.Item(Me.dt740_669.ChiavePadreDicColumn), value, Me.dt740_669.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_669.ChiavePadreCustomColumn), Me.dt740_669.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me.Item(Me.dt740_669.ChiavePadreCustomColumn), value, Me.dt740_669.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_669.ChiaveCustomColumn), Me.dt740_669.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me.Item(Me.dt740_669.ChiaveCustomColumn), value, Me.dt740_669.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Calc_M() As Int16
            Get
                Return MyBase.GetFieldShort(Me.Item(Me.dt740_669.Calc_MColumn), Me.dt740_669.Calc_MColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                MyBase.SetField(Me.Item(Me.dt740_669.Calc_MColumn), value, Me.dt740_669.Calc_MColumn.ColumnName)
            End Set
        End Property

        Public Property M3c1Cod() As Int16
            Get
                Return MyBase.GetFieldShort(Me.Item(Me.dt740_669.M3c1CodColumn), Me.dt740_669.M3c1CodColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Accepts only 0, 1 or 2, checked as substrings of "0|1|2". For example, 2 gives
                ' "2", which is found, so the value is stored. 3 gives "3", which is not found, so
                ' a message box is shown and the property exits, leaving the stored value
                ' unchanged.
                If Not "0|1|2".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M3c1Cod della tabella 740_669", value.ToString), MsgBoxStyle.OkOnly)
                    Exit Property
                End If
                MyBase.SetField(Me.Item(Me.dt740_669.M3c1CodColumn), value, Me.dt740_669.M3c1CodColumn.ColumnName)
            End Set
        End Property

        Public Property M3c2() As Int16
            Get
                Return MyBase.GetFieldShort(Me.Item(Me.dt740_669.M3c2Column), Me.dt740_669.M3c2Column.ColumnName)
            End Get
            Set(ByVal value As Int16)
                MyBase.SetField(Me.Item(Me.dt740_669.M3c2Column), value, Me.dt740_669.M3c2Column.ColumnName)
            End Set
        End Property

        Public Property M3c3() As Long
            Get
                ' The value is read as Long because the column is Int64, unlike the Int16 numeric
                ' columns above.
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_669.M3c3Column), Me.dt740_669.M3c3Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me.Item(Me.dt740_669.M3c3Column), value, Me.dt740_669.M3c3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overloads M3c3 with a Boolean argument that is only forwarded to the base GetFieldlong
        ''' helper. This overload is read-only, so writes go through the parameterless M3c3.
        ''' </summary>
        Public ReadOnly Property M3c3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(Me.dt740_669.M3c3Column), Me.dt740_669.M3c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M3c4() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_669.M3c4Column), Me.dt740_669.M3c4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me.Item(Me.dt740_669.M3c4Column), value, Me.dt740_669.M3c4Column.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me.Item(Me.dt740_669.Sys_NumArcColumn), Me.dt740_669.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me.Item(Me.dt740_669.Sys_NumArcColumn), value, Me.dt740_669.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Int32
            Get
                ' The value comes from the auto-increment column unless set explicitly. Changing
                ' it on an added row also changes that row's primary key.
                Return MyBase.GetFieldInt(Me.Item(Me.dt740_669.Sys_IdentityColumn), Me.dt740_669.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Int32)
                MyBase.SetField(Me.Item(Me.dt740_669.Sys_IdentityColumn), value, Me.dt740_669.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Int32
            Get
                ' The type is Int32 to match the non-null Sys_NumDic column. Unlike Sys_Identity,
                ' it is not part of the primary key.
                Return MyBase.GetFieldInt(Me.Item(Me.dt740_669.Sys_NumDicColumn), Me.dt740_669.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Int32)
                MyBase.SetField(Me.Item(Me.dt740_669.Sys_NumDicColumn), value, Me.dt740_669.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
