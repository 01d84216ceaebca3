''' <summary>
''' Typed ADO.NET data set that holds one table named 740_269, with key strings, short text fields
''' and Int64 amount columns, plus typed row access to them. The outer class either builds the table
''' from code or, when deserialized, rebuilds it from an XML schema string, and it keeps the field
''' dt740_269 pointing at that table through InitVars. The nested table class defines the columns, a
''' five-column primary key and the row type that DataTable creates. The row class exposes each
''' column as a property that passes the cell through DataRowBase helpers. Code that replaces,
''' merges or clones the table must call InitVars afterwards, because the cached table and column
''' fields are bound by name only in InitVars and InitClass.
''' </summary>
<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_269
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached reference to the 740_269 table in Tables. It is set by InitClass or InitVars and
    ''' returned by the _740_269 property, so it must be refreshed whenever Tables holds a different
    ''' table object, as Clone does.
    ''' </summary>
    Private dt740_269 As _740_269DataTable


    ''' <summary>
    ''' Builds an empty data set from code. InitClass creates the table and its columns, so no
    ''' schema or serialization data is read here.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. When the stream carries a schema string, the table is rebuilt
    ''' from that schema instead of from InitClass, so the columns come from the serialized schema
    ''' rather than from the definitions in _740_269DataTable.InitClass.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' SerializationInfo.GetValue throws SerializationException when no XmlSchema entry exists,
        ' so a stream without that entry fails here and does not reach the InitClass branch. A
        ' stored Nothing does reach it.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), System.String)
        If Not (strSchema Is Nothing) Then
            ' A temporary DataSet reads the schema, so its table and column definitions can be
            ' inspected before anything is added to this instance.
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' A schema without a 740_269 table adds no typed table here. InitVars then finds
            ' nothing, and dt740_269 stays Nothing.
            If Not (ds.Tables("740_269") Is Nothing) Then
                ' The New(DataTable) constructor copies only the table name and adds no columns.
                ' The columns and constraints arrive through the Merge below, which is why the
                ' typed table is added before merging.
                Me.Tables.Add(New _740_269DataTable(ds.Tables("740_269")))
            End If
            ' Name and constraint enforcement are copied from the schema data set, not fixed to
            ' the values InitClass would use.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add copies into the typed table the columns and
            ' constraints it lacks. preserveChanges False lets the incoming values win on
            ' conflicts.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' This must run after Merge. Before the merge the typed table has no columns, and
            ' every cached column field would be left Nothing.
            InitVars()
        Else
            ' Without a schema, the table is built from code just as in the parameterless
            ' constructor.
            InitClass()
        End If
        ' This runs in both branches, after the 740_269 table (if any) has been added and its
        ' fields bound.
        Me.GetSerializationData(info, context)
    End Sub


    ''' <summary>
    ''' Rebinds dt740_269 to the table named 740_269 currently in Tables, then lets that table
    ''' rebind its column fields. The CType throws InvalidCastException if a table with that name
    ''' exists but is not a _740_269DataTable.
    ''' </summary>
    Friend Sub InitVars()
        dt740_269 = CType(Me.Tables("740_269"), _740_269DataTable)
        ' The Nothing check covers a data set whose schema had no 740_269 table, leaving the field
        ' Nothing instead of failing.
        If (Not (dt740_269) Is Nothing) Then
            dt740_269.InitVars()
        End If
    End Sub


    ''' <summary>
    ''' Code path for a fresh data set. It creates the typed table, whose constructor runs its own
    ''' InitClass to add the columns and the unique constraint.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_269"
        ' With EnforceConstraints True, the five-column unique constraint is checked when a row is
        ' added or a key cell changes, not deferred.
        Me.EnforceConstraints = True

        ' The field is set before the table is added, so _740_269 returns the same object that
        ' Tables holds.
        dt740_269 = New _740_269DataTable()
        Me.Tables.Add(dt740_269)
    End Sub


    '   BASEDBDATASETFUNCZIONIEXTRA
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False tells designer and component serialization to skip the Tables property.
        ' The table is instead recreated by InitClass or by the schema path of the deserialization
        ' constructor.
        Return False
    End Function

    ''' <summary>
    ''' Same reasoning as ShouldSerializeTables: relations are not written out by designer
    ''' serialization. This data set defines none in the shown code.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function


    ''' <summary>
    ''' Scans Tables in collection order and returns the first table whose runtime type equals
    ''' objtype. With the single typed table, GetType(_740_269DataTable) finds it and any other type
    ''' returns Nothing.
    ''' </summary>
    Public Overloads Function GetTabellaByType(objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase

        For Each objTable As DataTable In Me.Tables
            ' The match uses Type equality, not assignability, so passing a base type such as
            ' DataTableBase or DataTable does not match a derived table.
            If Object.Equals(objTable.GetType, objtype) Then
                Return objTable
            End If
        Next

        ' Reached when no table has exactly that type, including when Tables is empty.
        Return Nothing
    End Function


    ''' <summary>
    ''' Returns the cached field rather than looking up Tables, so the result is Nothing after
    ''' deserializing a schema that lacked the 740_269 table.
    ''' </summary>
    Public ReadOnly Property _740_269() As _740_269DataTable
        Get
            Return dt740_269
        End Get
    End Property


    ''' <summary>
    ''' The base Clone copies structure without data into a new ds740_269. InitVars then points
    ''' dt740_269 and the column fields at the clone's own table. Without that call they would keep
    ''' whatever the clone's constructor had set.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_269 = CType(MyBase.Clone, ds740_269)
        cln.InitVars()
        Return cln
    End Function


    '   ds740_269
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_269DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column references used by the typed column properties and by the row accessors. They are
        ''' assigned in InitClass for a table built in code, or looked up by name in InitVars for a
        ''' table built from a schema or a clone.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcTipoBeni As DataColumn
        Private dcCausa As DataColumn
        Private dcValPrec As DataColumn
        Private dcContValIni As DataColumn
        Private dcContIncr As DataColumn
        Private dcContDecr As DataColumn
        Private dcContValFin As DataColumn
        Private dcContValRealizzo As DataColumn
        Private dcFiscValIni As DataColumn
        Private dcFiscIncr As DataColumn
        Private dcFiscDecr As DataColumn
        Private dcFiscValFin As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn


        ' tabella informazioni gestione beni ammortizzabili, ottenuta da gerbe 740_01 e 471_01

        Friend Sub New()
            ' The base constructor receives the fixed table name 740_269. The outer data set looks
            ' the table up by that name in InitVars and FindByKey relies on the constraint created
            ' under it.
            MyBase.New("740_269")

            ' Columns and the unique constraint are created before the base-class settings below
            ' are assigned.
            InitClass()

            ' Settings inherited from DataTableBase, assigned the same fixed values in both
            ' constructors. A change to one of them must be made in both places so that tables
            ' built from code and tables rebuilt from a schema carry the same values.
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub


        ''' <summary>
        ''' Used by the deserialization path. Only the source table's name is taken, and InitClass
        ''' is not called, so the new table starts with no columns until the caller merges them in
        ''' and calls InitVars.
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
        ''' Binds each column field by name from the current Columns collection.
        ''' DataColumnCollection returns Nothing for an absent name, so a schema missing a column
        ''' leaves that field Nothing and the matching row accessor fails with a
        ''' NullReferenceException when used.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcTipoBeni = MyBase.Columns("TipoBeni")
            dcCausa = MyBase.Columns("Causa")
            dcValPrec = MyBase.Columns("ValPrec")
            dcContValIni = MyBase.Columns("ContValIni")
            dcContIncr = MyBase.Columns("ContIncr")
            dcContDecr = MyBase.Columns("ContDecr")
            dcContValFin = MyBase.Columns("ContValFin")
            dcContValRealizzo = MyBase.Columns("ContValRealizzo")
            dcFiscValIni = MyBase.Columns("FiscValIni")
            dcFiscIncr = MyBase.Columns("FiscIncr")
            dcFiscDecr = MyBase.Columns("FiscDecr")
            dcFiscValFin = MyBase.Columns("FiscValFin")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub


        Private Sub InitClass()
            ' String columns get MaxLength limits. ADO.NET rejects a longer string with an
            ' ArgumentException when it is written to the cell. For example, a two-character FLAG
            ' value is refused, because FLAG allows one.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)

            ' DatVar accepts at most 6 characters and OraVar at most 4. A value one character
            ' longer fails on write rather than being cut short.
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
            ' The PK entry is only an extended property that other code can read. ADO.NET does not
            ' treat it as a key. The real primary key is the five-column constraint at the end of
            ' InitClass, which also includes Sys_NumArc and Sys_Identity.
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

            dcTipoBeni = New DataColumn("TipoBeni", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' TipoBeni is the longest text column at 50 characters. Causa is limited to one
            ' character, which matches the single-character values its row setter accepts.
            dcTipoBeni.MaxLength = 50
            MyBase.Columns.Add(dcTipoBeni)

            dcCausa = New DataColumn("Causa", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCausa.MaxLength = 1
            MyBase.Columns.Add(dcCausa)

            ' The amount columns are Int64 with no default value, so a new row holds DBNull in
            ' them until set. Reading them goes through GetFieldlong in the row class rather than
            ' a direct cast.
            dcValPrec = New DataColumn("ValPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcValPrec)

            dcContValIni = New DataColumn("ContValIni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcContValIni)

            dcContIncr = New DataColumn("ContIncr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcContIncr)

            dcContDecr = New DataColumn("ContDecr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcContDecr)

            dcContValFin = New DataColumn("ContValFin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcContValFin)

            dcContValRealizzo = New DataColumn("ContValRealizzo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcContValRealizzo)

            dcFiscValIni = New DataColumn("FiscValIni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiscValIni)

            dcFiscIncr = New DataColumn("FiscIncr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiscIncr)

            dcFiscDecr = New DataColumn("FiscDecr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiscDecr)

            dcFiscValFin = New DataColumn("FiscValFin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiscValFin)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)

            ' Sys_Identity numbers rows 1, 2, 3 and so on in creation order within this table.
            ' ADO.NET assigns the value when NewRow is called, so a row that is created but never
            ' added still uses up a number.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            ' Sys_NumDic has no default and does not allow DBNull. A row added without a value for
            ' it is rejected with NoNullAllowedException, so callers must set it before
            ' Add_740_269Row.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)


            ' The last argument True makes this constraint the table's PrimaryKey. That makes the
            ' five columns non-nullable, enforces uniqueness on the combination of their values,
            ' and gives Rows.Find in FindByKey the key, in this exact column order.
            MyBase.Constraints.Add(New UniqueConstraint("Uqc740_269", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))

        End Sub


        ''' <summary>
        ''' The Column properties return the cached DataColumn fields. The row accessors read them
        ''' on every get and set, so they are Nothing until InitClass or InitVars has run.
        ''' </summary>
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


        Public ReadOnly Property TipoBeniColumn() As DataColumn
            Get
                Return dcTipoBeni
            End Get
        End Property


        Public ReadOnly Property CausaColumn() As DataColumn
            Get
                Return dcCausa
            End Get
        End Property


        Public ReadOnly Property ValPrecColumn() As DataColumn
            Get
                Return dcValPrec
            End Get
        End Property


        Public ReadOnly Property ContValIniColumn() As DataColumn
            Get
                Return dcContValIni
            End Get
        End Property


        Public ReadOnly Property ContIncrColumn() As DataColumn
            Get
                Return dcContIncr
            End Get
        End Property


        Public ReadOnly Property ContDecrColumn() As DataColumn
            Get
                Return dcContDecr
            End Get
        End Property


        Public ReadOnly Property ContValFinColumn() As DataColumn
            Get
                Return dcContValFin
            End Get
        End Property


        Public ReadOnly Property ContValRealizzoColumn() As DataColumn
            Get
                Return dcContValRealizzo
            End Get
        End Property


        Public ReadOnly Property FiscValIniColumn() As DataColumn
            Get
                Return dcFiscValIni
            End Get
        End Property


        Public ReadOnly Property FiscIncrColumn() As DataColumn
            Get
                Return dcFiscIncr
            End Get
        End Property


        Public ReadOnly Property FiscDecrColumn() As DataColumn
            Get
                Return dcFiscDecr
            End Get
        End Property


        Public ReadOnly Property FiscValFinColumn() As DataColumn
            Get
                Return dcFiscValFin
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


        '   BASEDBTABLEPROPERTIES
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts rows in the collection, including rows marked Deleted that have not yet
                ' been accepted.
                Return Me.Rows.Count
            End Get
        End Property


        Default Public Overloads ReadOnly Property Item(ByVal index As Integer) As _740_269Row
            Get
                ' The cast cannot fail for rows in this table, because NewRowFromBuilder creates
                ' every row as _740_269Row. An index outside 0 to Count - 1 throws
                ' IndexOutOfRangeException.
                Return CType(Me.Rows(index), _740_269Row)
            End Get
        End Property


        ' '   BASEDBTABLEFUNCTIONS 
        Public Overrides Function Clone() As DataTable
            ' The base Clone creates a new table of this type with the same structure. InitVars
            ' then binds the column fields to the clone's own columns, so the typed accessors do
            ' not refer to the source table.
            Dim cln As _740_269DataTable = CType(MyBase.Clone, _740_269DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_740_269Row() As _740_269Row
            ' Returns a detached row that already holds its Sys_Identity value and DBNull or
            ' defaults elsewhere. It is not part of Rows until Add_740_269Row is called.
            Return CType(Me.NewRow, _740_269Row)
        End Function

        Public Sub Remove_740_269Row(ByVal row As _740_269Row)
            ' Rows.Remove takes the row out of the collection instead of marking it Deleted, so no
            ' pending delete is left for a later update to see.
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_740_269Row(ByVal row As _740_269Row)
            ' Adding runs the constraint checks: a null Sys_NumDic or key column, or a key
            ' combination already present, makes Rows.Add throw and the row stays detached.
            Me.Rows.Add(row)
        End Sub


        ' '   BASEDBTABLEOTHERFUNCTIONS
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the raw rows collection, so items come back typed as Object and need a
            ' cast to _740_269Row in callers.
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Called by DataTable whenever it materializes a row, whether through NewRow, Load,
            ' Merge or ReadXml, so every row in this table is a _740_269Row.
            Return New _740_269Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            ' Tells DataTable which row type this table produces, consistent with
            ' NewRowFromBuilder.
            Return GetType(_740_269Row)
        End Function

        '   RIGHETOPADRE
        Public Function FindByKey(ChiavePadreDic As String, ChiavePadreCustom As String, ChiaveCustom As String, Sys_NumArc As String, Sys_Identity As Integer) As _740_269Row
            ' Values must be passed in the primary-key order: ChiavePadreDic, ChiavePadreCustom,
            ' ChiaveCustom, Sys_NumArc, Sys_Identity. Rows.Find returns Nothing when no row
            ' matches, and the CType of Nothing passes it through.
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_269Row)
        End Function
    End Class


    '   ds740_269
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_269Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Typed owner table, captured once when the row is built. Every accessor reads its column
        ''' reference through it instead of looking up the column by name.
        ''' </summary>
        Private dt740_269 As _740_269DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            ' Me.Table is the table that created the row through NewRowFromBuilder, so the cast
            ' matches this row's own table.
            dt740_269 = CType(Me.Table, _740_269DataTable)
        End Sub


        '   FIELDSLIST
        Public Property FLAG() As String
            Get
                ' Every accessor in this row class follows the same steps. It reads the cell into
                ' objLocal, lets the base helper work on it, then assigns objLocal back to the
                ' cell. A getter does so only when objLocal no longer matches the cell, so a plain
                ' read leaves the row alone and raises no ColumnChanging or ColumnChanged
                ' events.
                Dim objLocal As Object = Me(dt740_269.FLAGColumn)
                ' The helper receives objLocal by reference, so it may replace the cell value in
                ' objLocal. The comparison that follows writes any such change back.
                Dim outval As String = MyBase.GetFieldString(Of Object)(objLocal, dt740_269.FLAGColumn.ColumnName)
                If Not Object.Equals(Me(dt740_269.FLAGColumn), objLocal) Then Me(dt740_269.FLAGColumn) = objLocal
                Return outval
            End Get
            Set(ByVal value As String)
                Dim objLocal As Object = Me(dt740_269.FLAGColumn)
                ' The setter assigns objLocal to the cell without comparing it first, unlike the
                ' getters, which write back only when the value differs.
                MyBase.SetField(Of String)(objLocal, value, dt740_269.FLAGColumn.ColumnName)
                Me(dt740_269.FLAGColumn) = objLocal
            End Set
        End Property


        Public Property DatVar() As String
            Get
                Dim objLocal As Object = Me(dt740_269.DatVarColumn)
                Dim outval As String = MyBase.GetFieldString(Of Object)(objLocal, dt740_269.DatVarColumn.ColumnName)
                If Not Object.Equals(Me(dt740_269.DatVarColumn), objLocal) Then Me(dt740_269.DatVarColumn) = objLocal
                Return outval
            End Get
            Set(ByVal value As String)
                Dim objLocal As Object = Me(dt740_269.DatVarColumn)
                MyBase.SetField(Of String)(objLocal, value, dt740_269.DatVarColumn.ColumnName)
                Me(dt740_269.DatVarColumn) = objLocal
            End Set
        End Property


        Public Property OraVar() As String
            Get
                Dim objLocal As Object = Me(dt740_269.OraVarColumn)
                Dim outval As String = MyBase.GetFieldString(Of Object)(objLocal, dt740_269.OraVarColumn.ColumnName)
                If Not Object.Equals(Me(dt740_269.OraVarColumn), objLocal) Then Me(dt740_269.OraVarColumn) = objLocal
                Return outval
            End Get
            Set(ByVal value As String)
                Dim objLocal As Object = Me(dt740_269.OraVarColumn)
                MyBase.SetField(Of String)(objLocal, value, dt740_269.OraVarColumn.ColumnName)
                Me(dt740_269.OraVarColumn) = objLocal
            End Set
        End Property


        Public Property FlagEdit() As String
            Get
                Dim objLocal As Object = Me(dt740_269.FlagEditColumn)
                Dim outval As String = MyBase.GetFieldString(Of Object)(objLocal, dt740_269.FlagEditColumn.ColumnName)
                If Not Object.Equals(Me(dt740_269.FlagEditColumn), objLocal) Then Me(dt740_269.FlagEditColumn) = objLocal
                Return outval
            End Get
            Set(ByVal value As String)
                Dim objLocal As Object = Me(dt740_269.FlagEditColumn)
                MyBase.SetField(Of String)(objLocal, value, dt740_269.FlagEditColumn.ColumnName)
                Me(dt740_269.FlagEditColumn) = objLocal
            End Set
        End Property


        ''' <summary>
        ''' The three Chiave columns and Sys_NumArc are part of the primary key. Setting one on a
        ''' row already in the table to a combination that another row holds throws
        ''' ConstraintException, and the cell keeps its old value.
        ''' </summary>
        Public Property ChiavePadreDic() As String
            Get
                Dim objLocal As Object = Me(dt740_269.ChiavePadreDicColumn)
                Dim outval As String = MyBase.GetFieldString(Of Object)(objLocal, dt740_269.ChiavePadreDicColumn.ColumnName)
                If Not Object.Equals(Me(dt740_269.ChiavePadreDicColumn), objLocal) Then Me(dt740_269.ChiavePadreDicColumn) = objLocal
                Return outval
            End Get
            Set(ByVal value As String)
                Dim objLocal As Object = Me(dt740_269.ChiavePadreDicColumn)
                MyBase.SetField(Of String)(objLocal, value, dt740_269.ChiavePadreDicColumn.ColumnName)
                Me(dt740_269.ChiavePadreDicColumn) = objLocal
            End Set
        End Property


        Public Property ChiavePadreCustom() As String
            Get
                Dim objLocal As Object = Me(dt740_269.ChiavePadreCustomColumn)
                Dim outval As String = MyBase.GetFieldString(Of Object)(objLocal, dt740_269.ChiavePadreCustomColumn.ColumnName)
                If Not Object.Equals(Me(dt740_269.ChiavePadreCustomColumn), objLocal) Then Me(dt740_269.ChiavePadreCustomColumn) = objLocal
                Return outval
            End Get
            Set(ByVal value As String)
                Dim objLocal As Object = Me(dt740_269.ChiavePadreCustomColumn)
                MyBase.SetField(Of String)(objLocal, value, dt740_269.ChiavePadreCustomColumn.ColumnName)
                Me(dt740_269.ChiavePadreCustomColumn) = objLocal
            End Set
        End Property


        Public Property ChiaveCustom() As String
            Get
                Dim objLocal As Object = Me(dt740_269.ChiaveCustomColumn)
                Dim outval As String = MyBase.GetFieldString(Of Object)(objLocal, dt740_269.ChiaveCustomColumn.ColumnName)
                If Not Object.Equals(Me(dt740_269.ChiaveCustomColumn), objLocal) Then Me(dt740_269.ChiaveCustomColumn) = objLocal
                Return outval
            End Get
            Set(ByVal value As String)
                Dim objLocal As Object = Me(dt740_269.ChiaveCustomColumn)
                MyBase.SetField(Of String)(objLocal, value, dt740_269.ChiaveCustomColumn.ColumnName)
                Me(dt740_269.ChiaveCustomColumn) = objLocal
            End Set
        End Property


        Public Property TipoBeni() As String
            Get
                Dim objLocal As Object = Me(dt740_269.TipoBeniColumn)
                Dim outval As String = MyBase.GetFieldString(Of Object)(objLocal, dt740_269.TipoBeniColumn.ColumnName)
                If Not Object.Equals(Me(dt740_269.TipoBeniColumn), objLocal) Then Me(dt740_269.TipoBeniColumn) = objLocal
                Return outval
            End Get
            Set(ByVal value As String)
                Dim objLocal As Object = Me(dt740_269.TipoBeniColumn)
                MyBase.SetField(Of String)(objLocal, value, dt740_269.TipoBeniColumn.ColumnName)
                Me(dt740_269.TipoBeniColumn) = objLocal
            End Set
        End Property


        Public Property Causa() As String
            Get
                Dim objLocal As Object = Me(dt740_269.CausaColumn)
                Dim outval As String = MyBase.GetFieldString(Of Object)(objLocal, dt740_269.CausaColumn.ColumnName)
                If Not Object.Equals(Me(dt740_269.CausaColumn), objLocal) Then Me(dt740_269.CausaColumn) = objLocal
                Return outval
            End Get
            Set(ByVal value As String)

                ' The test matches the value whole against the entries of " |1|2", so it admits " ",
                ' "1", "2" and the empty string, but no other piece of that literal such as "|". A
                ' rejected value shows a message box and leaves the stored value as it was, and no
                ' exception reaches the caller. Passing Nothing skips the test and is stored, which
                ' clears the column.
                If value <> "" AndAlso Array.IndexOf(" |1|2".Split("|"c), value) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Causa della tabella 740_269", value.ToString))
                    Exit Property
                End If
                Dim objLocal As Object = Me(dt740_269.CausaColumn)
                MyBase.SetField(Of String)(objLocal, value, dt740_269.CausaColumn.ColumnName)
                Me(dt740_269.CausaColumn) = objLocal
            End Set
        End Property


        Public Property ValPrec() As Long
            Get
                Dim objLocal As Object = Me(dt740_269.ValPrecColumn)
                ' GetFieldlong receives the raw cell, which may be DBNull for an amount that was
                ' never set, and it returns a Long either way. The exact handling of DBNull is
                ' left to the base helper.
                Dim outval As Long = MyBase.GetFieldlong(Of Object)(objLocal, dt740_269.ValPrecColumn.ColumnName)
                If Not Object.Equals(Me(dt740_269.ValPrecColumn), objLocal) Then Me(dt740_269.ValPrecColumn) = objLocal
                Return outval
            End Get
            Set(ByVal value As Long)
                Dim objLocal As Object = Me(dt740_269.ValPrecColumn)
                MyBase.SetField(Of Long)(objLocal, value, dt740_269.ValPrecColumn.ColumnName)
                Me(dt740_269.ValPrecColumn) = objLocal
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that differs from the plain getter only by passing bolNegative on to
        ''' GetFieldLong. It has no setter, so writes go through the parameterless ValPrec property.
        ''' </summary>
        Public ReadOnly Property ValPrec(bolNegative As Boolean) As Long
            Get
                Dim objLocal As Object = Me(dt740_269.ValPrecColumn)
                Dim outval As Long = MyBase.GetFieldLong(Of Object)(objLocal, dt740_269.ValPrecColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_269.ValPrecColumn), objLocal) Then Me(dt740_269.ValPrecColumn) = objLocal
                Return outval
            End Get
        End Property


        Public Property ContValIni() As Long
            Get
                Dim objLocal As Object = Me(dt740_269.ContValIniColumn)
                Dim outval As Long = MyBase.GetFieldlong(Of Object)(objLocal, dt740_269.ContValIniColumn.ColumnName)
                If Not Object.Equals(Me(dt740_269.ContValIniColumn), objLocal) Then Me(dt740_269.ContValIniColumn) = objLocal
                Return outval
            End Get
            Set(ByVal value As Long)
                Dim objLocal As Object = Me(dt740_269.ContValIniColumn)
                MyBase.SetField(Of Long)(objLocal, value, dt740_269.ContValIniColumn.ColumnName)
                Me(dt740_269.ContValIniColumn) = objLocal
            End Set
        End Property

        ''' <summary>
        ''' Same overload pattern as ValPrec(bolNegative). Every Int64 column in this row class has
        ''' one, while the String and Integer columns do not.
        ''' </summary>
        Public ReadOnly Property ContValIni(bolNegative As Boolean) As Long
            Get
                Dim objLocal As Object = Me(dt740_269.ContValIniColumn)
                Dim outval As Long = MyBase.GetFieldLong(Of Object)(objLocal, dt740_269.ContValIniColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_269.ContValIniColumn), objLocal) Then Me(dt740_269.ContValIniColumn) = objLocal
                Return outval
            End Get
        End Property


        Public Property ContIncr() As Long
            Get
                Dim objLocal As Object = Me(dt740_269.ContIncrColumn)
                Dim outval As Long = MyBase.GetFieldlong(Of Object)(objLocal, dt740_269.ContIncrColumn.ColumnName)
                If Not Object.Equals(Me(dt740_269.ContIncrColumn), objLocal) Then Me(dt740_269.ContIncrColumn) = objLocal
                Return outval
            End Get
            Set(ByVal value As Long)
                Dim objLocal As Object = Me(dt740_269.ContIncrColumn)
                MyBase.SetField(Of Long)(objLocal, value, dt740_269.ContIncrColumn.ColumnName)
                Me(dt740_269.ContIncrColumn) = objLocal
            End Set
        End Property

        Public ReadOnly Property ContIncr(bolNegative As Boolean) As Long
            Get
                Dim objLocal As Object = Me(dt740_269.ContIncrColumn)
                Dim outval As Long = MyBase.GetFieldLong(Of Object)(objLocal, dt740_269.ContIncrColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_269.ContIncrColumn), objLocal) Then Me(dt740_269.ContIncrColumn) = objLocal
                Return outval
            End Get
        End Property


        Public Property ContDecr() As Long
            Get
                Dim objLocal As Object = Me(dt740_269.ContDecrColumn)
                Dim outval As Long = MyBase.GetFieldlong(Of Object)(objLocal, dt740_269.ContDecrColumn.ColumnName)
                If Not Object.Equals(Me(dt740_269.ContDecrColumn), objLocal) Then Me(dt740_269.ContDecrColumn) = objLocal
                Return outval
            End Get
            Set(ByVal value As Long)
                Dim objLocal As Object = Me(dt740_269.ContDecrColumn)
                MyBase.SetField(Of Long)(objLocal, value, dt740_269.ContDecrColumn.ColumnName)
                Me(dt740_269.ContDecrColumn) = objLocal
            End Set
        End Property

        Public ReadOnly Property ContDecr(bolNegative As Boolean) As Long
            Get
                Dim objLocal As Object = Me(dt740_269.ContDecrColumn)
                Dim outval As Long = MyBase.GetFieldLong(Of Object)(objLocal, dt740_269.ContDecrColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_269.ContDecrColumn), objLocal) Then Me(dt740_269.ContDecrColumn) = objLocal
                Return outval
            End Get
        End Property


        Public Property ContValFin() As Long
            Get
                Dim objLocal As Object = Me(dt740_269.ContValFinColumn)
                Dim outval As Long = MyBase.GetFieldlong(Of Object)(objLocal, dt740_269.ContValFinColumn.ColumnName)
                If Not Object.Equals(Me(dt740_269.ContValFinColumn), objLocal) Then Me(dt740_269.ContValFinColumn) = objLocal
                Return outval
            End Get
            Set(ByVal value As Long)
                Dim objLocal As Object = Me(dt740_269.ContValFinColumn)
                MyBase.SetField(Of Long)(objLocal, value, dt740_269.ContValFinColumn.ColumnName)
                Me(dt740_269.ContValFinColumn) = objLocal
            End Set
        End Property

        Public ReadOnly Property ContValFin(bolNegative As Boolean) As Long
            Get
                Dim objLocal As Object = Me(dt740_269.ContValFinColumn)
                Dim outval As Long = MyBase.GetFieldLong(Of Object)(objLocal, dt740_269.ContValFinColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_269.ContValFinColumn), objLocal) Then Me(dt740_269.ContValFinColumn) = objLocal
                Return outval
            End Get
        End Property


        Public Property ContValRealizzo() As Long
            Get
                Dim objLocal As Object = Me(dt740_269.ContValRealizzoColumn)
                Dim outval As Long = MyBase.GetFieldlong(Of Object)(objLocal, dt740_269.ContValRealizzoColumn.ColumnName)
                If Not Object.Equals(Me(dt740_269.ContValRealizzoColumn), objLocal) Then Me(dt740_269.ContValRealizzoColumn) = objLocal
                Return outval
            End Get
            Set(ByVal value As Long)
                Dim objLocal As Object = Me(dt740_269.ContValRealizzoColumn)
                MyBase.SetField(Of Long)(objLocal, value, dt740_269.ContValRealizzoColumn.ColumnName)
                Me(dt740_269.ContValRealizzoColumn) = objLocal
            End Set
        End Property

        Public ReadOnly Property ContValRealizzo(bolNegative As Boolean) As Long
            Get
                Dim objLocal As Object = Me(dt740_269.ContValRealizzoColumn)
                Dim outval As Long = MyBase.GetFieldLong(Of Object)(objLocal, dt740_269.ContValRealizzoColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_269.ContValRealizzoColumn), objLocal) Then Me(dt740_269.ContValRealizzoColumn) = objLocal
                Return outval
            End Get
        End Property


        Public Property FiscValIni() As Long
            Get
                Dim objLocal As Object = Me(dt740_269.FiscValIniColumn)
                Dim outval As Long = MyBase.GetFieldlong(Of Object)(objLocal, dt740_269.FiscValIniColumn.ColumnName)
                If Not Object.Equals(Me(dt740_269.FiscValIniColumn), objLocal) Then Me(dt740_269.FiscValIniColumn) = objLocal
                Return outval
            End Get
            Set(ByVal value As Long)
                Dim objLocal As Object = Me(dt740_269.FiscValIniColumn)
                MyBase.SetField(Of Long)(objLocal, value, dt740_269.FiscValIniColumn.ColumnName)
                Me(dt740_269.FiscValIniColumn) = objLocal
            End Set
        End Property

        Public ReadOnly Property FiscValIni(bolNegative As Boolean) As Long
            Get
                Dim objLocal As Object = Me(dt740_269.FiscValIniColumn)
                Dim outval As Long = MyBase.GetFieldLong(Of Object)(objLocal, dt740_269.FiscValIniColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_269.FiscValIniColumn), objLocal) Then Me(dt740_269.FiscValIniColumn) = objLocal
                Return outval
            End Get
        End Property


        Public Property FiscIncr() As Long
            Get
                Dim objLocal As Object = Me(dt740_269.FiscIncrColumn)
                Dim outval As Long = MyBase.GetFieldlong(Of Object)(objLocal, dt740_269.FiscIncrColumn.ColumnName)
                If Not Object.Equals(Me(dt740_269.FiscIncrColumn), objLocal) Then Me(dt740_269.FiscIncrColumn) = objLocal
                Return outval
            End Get
            Set(ByVal value As Long)
                Dim objLocal As Object = Me(dt740_269.FiscIncrColumn)
                MyBase.SetField(Of Long)(objLocal, value, dt740_269.FiscIncrColumn.ColumnName)
                Me(dt740_269.FiscIncrColumn) = objLocal
            End Set
        End Property

        Public ReadOnly Property FiscIncr(bolNegative As Boolean) As Long
            Get
                Dim objLocal As Object = Me(dt740_269.FiscIncrColumn)
                Dim outval As Long = MyBase.GetFieldLong(Of Object)(objLocal, dt740_269.FiscIncrColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_269.FiscIncrColumn), objLocal) Then Me(dt740_269.FiscIncrColumn) = objLocal
                Return outval
            End Get
        End Property


        Public Property FiscDecr() As Long
            Get
                Dim objLocal As Object = Me(dt740_269.FiscDecrColumn)
                Dim outval As Long = MyBase.GetFieldlong(Of Object)(objLocal, dt740_269.FiscDecrColumn.ColumnName)
                If Not Object.Equals(Me(dt740_269.FiscDecrColumn), objLocal) Then Me(dt740_269.FiscDecrColumn) = objLocal
                Return outval
            End Get
            Set(ByVal value As Long)
                Dim objLocal As Object = Me(dt740_269.FiscDecrColumn)
                MyBase.SetField(Of Long)(objLocal, value, dt740_269.FiscDecrColumn.ColumnName)
                Me(dt740_269.FiscDecrColumn) = objLocal
            End Set
        End Property

        Public ReadOnly Property FiscDecr(bolNegative As Boolean) As Long
            Get
                Dim objLocal As Object = Me(dt740_269.FiscDecrColumn)
                Dim outval As Long = MyBase.GetFieldLong(Of Object)(objLocal, dt740_269.FiscDecrColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_269.FiscDecrColumn), objLocal) Then Me(dt740_269.FiscDecrColumn) = objLocal
                Return outval
            End Get
        End Property


        Public Property FiscValFin() As Long
            Get
                Dim objLocal As Object = Me(dt740_269.FiscValFinColumn)
                Dim outval As Long = MyBase.GetFieldlong(Of Object)(objLocal, dt740_269.FiscValFinColumn.ColumnName)
                If Not Object.Equals(Me(dt740_269.FiscValFinColumn), objLocal) Then Me(dt740_269.FiscValFinColumn) = objLocal
                Return outval
            End Get
            Set(ByVal value As Long)
                Dim objLocal As Object = Me(dt740_269.FiscValFinColumn)
                MyBase.SetField(Of Long)(objLocal, value, dt740_269.FiscValFinColumn.ColumnName)
                Me(dt740_269.FiscValFinColumn) = objLocal
            End Set
        End Property

        Public ReadOnly Property FiscValFin(bolNegative As Boolean) As Long
            Get
                Dim objLocal As Object = Me(dt740_269.FiscValFinColumn)
                Dim outval As Long = MyBase.GetFieldLong(Of Object)(objLocal, dt740_269.FiscValFinColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(dt740_269.FiscValFinColumn), objLocal) Then Me(dt740_269.FiscValFinColumn) = objLocal
                Return outval
            End Get
        End Property


        Public Property Sys_NumArc() As String
            Get
                Dim objLocal As Object = Me(dt740_269.Sys_NumArcColumn)
                Dim outval As String = MyBase.GetFieldString(Of Object)(objLocal, dt740_269.Sys_NumArcColumn.ColumnName)
                If Not Object.Equals(Me(dt740_269.Sys_NumArcColumn), objLocal) Then Me(dt740_269.Sys_NumArcColumn) = objLocal
                Return outval
            End Get
            Set(ByVal value As String)
                Dim objLocal As Object = Me(dt740_269.Sys_NumArcColumn)
                MyBase.SetField(Of String)(objLocal, value, dt740_269.Sys_NumArcColumn.ColumnName)
                Me(dt740_269.Sys_NumArcColumn) = objLocal
            End Set
        End Property


        ''' <summary>
        ''' Sys_Identity is normally filled by the table's auto-increment. Assigning it by hand is
        ''' allowed, but on an added row the new value must keep the five-column key unique, or a
        ''' ConstraintException is thrown.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Dim objLocal As Object = Me(dt740_269.Sys_IdentityColumn)
                ' Reads through GetFieldInt, the Integer counterpart of the string and long
                ' helpers, since this column and Sys_NumDic are Int32.
                Dim outval As Integer = MyBase.GetFieldInt(Of Object)(objLocal, dt740_269.Sys_IdentityColumn.ColumnName)
                If Not Object.Equals(Me(dt740_269.Sys_IdentityColumn), objLocal) Then Me(dt740_269.Sys_IdentityColumn) = objLocal
                Return outval
            End Get
            Set(ByVal value As Integer)
                Dim objLocal As Object = Me(dt740_269.Sys_IdentityColumn)
                MyBase.SetField(Of Integer)(objLocal, value, dt740_269.Sys_IdentityColumn.ColumnName)
                Me(dt740_269.Sys_IdentityColumn) = objLocal
            End Set
        End Property


        ''' <summary>
        ''' Sys_NumDic is the one non-key column that does not allow DBNull, so this setter must be
        ''' called with a value before the row is added.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Dim objLocal As Object = Me(dt740_269.Sys_NumDicColumn)
                Dim outval As Integer = MyBase.GetFieldInt(Of Object)(objLocal, dt740_269.Sys_NumDicColumn.ColumnName)
                If Not Object.Equals(Me(dt740_269.Sys_NumDicColumn), objLocal) Then Me(dt740_269.Sys_NumDicColumn) = objLocal
                Return outval
            End Get
            Set(ByVal value As Integer)
                Dim objLocal As Object = Me(dt740_269.Sys_NumDicColumn)
                MyBase.SetField(Of Integer)(objLocal, value, dt740_269.Sys_NumDicColumn.ColumnName)
                Me(dt740_269.Sys_NumDicColumn) = objLocal
            End Set
        End Property

    End Class

End Class
