' Typed DataSet holding one table named "740_168", with nested typed table and row classes built
' on the framework's DataSetBase, DataTableBase and DataRowBase. The table either defines its own
' fourteen columns and a five-column primary key through InitClass, or takes its schema from a
' serialized XML schema that is merged in. Rows read and write each column through typed
' properties that reach the columns through the table's cached DataColumn fields. Those fields are
' the shared state: InitVars must run again whenever the table is rebuilt from a schema or cloned,
' or the row properties will look up Nothing columns.
Option Explicit On
Option Strict On

<System.Diagnostics.DebuggerStepThrough()> _
<System.Serializable()>
Public Class ds740_168
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Private dt740_168 As _740_168DataTable

    ''' <summary>
    ''' Builds a new, empty dataset whose single table gets its full column set and key from
    ''' InitClass.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        Me.InitClass()
    End Sub
    ''' <summary>
    ''' Deserialization constructor: when the serialized info carries an XmlSchema string, the table
    ''' is rebuilt from that schema rather than from InitClass, and the row data is then loaded by
    ''' GetSerializationData.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))

        If strSchema IsNot Nothing Then
            Dim ds As New System.Data.DataSet()

            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' The typed table made from the schema table gets only its name here, because the
            ' second table constructor skips InitClass; its columns arrive with the Merge below.
            If ds.Tables("740_168") IsNot Nothing Then Me.Tables.Add(New _740_168DataTable(ds.Tables("740_168")))

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints

            ' MissingSchemaAction.Add copies the schema's columns into the typed table that is
            ' already registered under the same name, instead of leaving it empty.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

            ' Must follow the Merge: before it the table has no columns, so InitVars would bind
            ' every column field to Nothing.
            Me.InitVars()
        Else
            ' Without a schema string the dataset falls back to the same layout the parameterless
            ' constructor builds.
            Me.InitClass()
        End If

        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Re-reads the typed table from the Tables collection and has it rebind its column fields. If
    ''' no table is named "740_168", the field stays Nothing and the table step is skipped.
    ''' </summary>
    Friend Sub InitVars()
        dt740_168 = DirectCast(MyBase.Tables("740_168"), _740_168DataTable)

        If dt740_168 IsNot Nothing Then dt740_168.InitVars()
    End Sub

    ''' <summary>
    ''' EnforceConstraints is switched on, so the unique key defined by the table is checked
    ''' whenever rows are added or changed.
    ''' </summary>
    Private Sub InitClass()
        MyBase.DataSetName = "ds740_168"
        MyBase.EnforceConstraints = True

        Me.dt740_168 = New _740_168DataTable
        Me.Tables.Add(dt740_168)

    End Sub
    ''' <summary>
    ''' Returning False keeps the Tables collection from being persisted as a property; the table is
    ''' rebuilt from the XmlSchema value instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as ShouldSerializeTables, for the Relations collection, which this dataset never fills.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly, so a base or derived type
    ''' does not match. The result is Nothing when no table matches. A matching type must derive
    ''' from DataTableBase, or the cast throws.
    ''' </summary>
    Public Function GetTabellaByType(objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim myTable As System.Data.DataTable

        For Each myTable In Me.Tables
            If Object.Equals(myTable.GetType, objtype) Then Return DirectCast(myTable, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
        Next

        Return Nothing
    End Function

    Public ReadOnly Property _740_168() As _740_168DataTable
        Get
            Return Me.dt740_168
        End Get
    End Property

    ''' <summary>
    ''' After the base clone, InitVars points dt740_168 and its column fields at the clone's own
    ''' table, so the _740_168 property and the row properties work on the copy.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim ds As ds740_168 = DirectCast(MyBase.Clone, ds740_168)

        ds.InitVars()

        Return ds
    End Function

    ''' <summary>
    ''' Typed table for "740_168". Each column is held in a private field so the row class can reach
    ''' columns directly rather than looking them up by name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_168DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As System.Data.DataColumn
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        Private dcChiavePadreDic As System.Data.DataColumn
        Private dcChiavePadreCustom As System.Data.DataColumn
        Private dcChiaveCustom As System.Data.DataColumn
        Private dcP91_Importo As System.Data.DataColumn
        Private dcP91_Provenienza As System.Data.DataColumn
        Private dcP91_ProCodFis As System.Data.DataColumn
        Private dcP91_ProStato As System.Data.DataColumn
        Private dcSys_NumArc As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_NumDic As System.Data.DataColumn

        ''' <summary>
        ''' Builds the table from scratch with all columns and the key, then sets the framework
        ''' metadata. The constructor taking a DataTable sets the same metadata, so the two must be
        ''' changed together.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_168")

            Me.InitClass()

            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"

        End Sub
        ''' <summary>
        ''' Used only when rebuilding from a serialized schema. It takes just the table name, and
        ''' the columns come later through the dataset's Merge followed by InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)

            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"

        End Sub

        ''' <summary>
        ''' Binds each column field by name to a column already in the collection. A name missing
        ''' from the schema leaves its field Nothing, and the matching row property then fails.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcP91_Importo = MyBase.Columns("P91_Importo")
            dcP91_Provenienza = MyBase.Columns("P91_Provenienza")
            dcP91_ProCodFis = MyBase.Columns("P91_ProCodFis")
            dcP91_ProStato = MyBase.Columns("P91_ProStato")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")

        End Sub

        ''' <summary>
        ''' Creates every column in a fixed order. On string columns MaxLength is enforced when a
        ''' value is stored: a 7-character value in DatVar (limit 6) or a 5-character value in
        ''' OraVar (limit 4) raises an error instead of being cut short.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)

            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)

            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)

            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)

            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)

            dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property is only a marker for other code. It is set on the three
            ' Chiave columns, while Sys_NumArc and Sys_Identity are in the key without it.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)

            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)

            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            dcP91_Importo = New System.Data.DataColumn("P91_Importo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcP91_Importo)
            dcP91_Provenienza = New System.Data.DataColumn("P91_Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcP91_Provenienza)
            dcP91_ProCodFis = New System.Data.DataColumn("P91_ProCodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)

            dcP91_ProCodFis.MaxLength = 11
            MyBase.Columns.Add(dcP91_ProCodFis)
            dcP91_ProStato = New System.Data.DataColumn("P91_ProStato", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcP91_ProStato)
            dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)

            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)

            ' Sys_Identity may not be null and fills itself: with seed 1 and step 1, the first new
            ' row of an empty table gets 1, the next gets 2, and so on.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)

            ' Sys_NumDic has no default and does not accept null, so a row must have it set before
            ' Add_740_168Row or the add fails.
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            ' The True argument makes this unique constraint the primary key. A second row with
            ' the same five values (three Chiave columns, Sys_NumArc, Sys_Identity) is rejected,
            ' and FindByKey searches by this key.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_168", New System.Data.DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))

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

        Public ReadOnly Property P91_ImportoColumn() As System.Data.DataColumn
            Get
                Return dcP91_Importo
            End Get
        End Property

        Public ReadOnly Property P91_ProvenienzaColumn() As System.Data.DataColumn
            Get
                Return dcP91_Provenienza
            End Get
        End Property

        Public ReadOnly Property P91_ProCodFisColumn() As System.Data.DataColumn
            Get
                Return dcP91_ProCodFis
            End Get
        End Property

        Public ReadOnly Property P91_ProStatoColumn() As System.Data.DataColumn
            Get
                Return dcP91_ProStato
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
        ''' Counts every row in the collection, including rows marked deleted but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the given position to the typed row; an index outside 0 to Count-1
        ''' throws from the rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_168Row
            Get
                Return DirectCast(MyBase.Rows(index), _740_168Row)
            End Get
        End Property

        ''' <summary>
        ''' Like the dataset's Clone, it rebinds the column fields so they point at the copy's
        ''' columns and not the original's.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim dt As _740_168DataTable = DirectCast(MyBase.Clone, _740_168DataTable)

            dt.InitVars()

            Return dt
        End Function

        ''' <summary>
        ''' The row comes back typed because NewRow goes through NewRowFromBuilder. It stays
        ''' detached, and not counted, until passed to Add_740_168Row.
        ''' </summary>
        Public Function New_740_168Row() As _740_168Row
            Return DirectCast(MyBase.NewRow, _740_168Row)
        End Function

        Public Sub Remove_740_168Row(ByVal row As _740_168Row)
            MyBase.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding is where the primary key and the non-null rule on Sys_NumDic are checked, so this
        ''' call is where duplicates and missing values fail.
        ''' </summary>
        Public Sub Add_740_168Row(ByVal row As _740_168Row)
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the underlying DataRow objects, so a For Each over the table yields items
        ''' that can be cast to _740_168Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataTable calls this for every row it creates, including rows loaded by Merge or
        ''' deserialization, which is why every row in this table is a _740_168Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _740_168Row(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row class to expect, matching the type NewRowFromBuilder
        ''' creates.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_168Row)
        End Function

        ''' <summary>
        ''' The arguments must be in the key's column order. Rows.Find returns Nothing when no row
        ''' matches, so the result is Nothing too.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_168Row
            Return DirectCast(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_168Row)
        End Function
    End Class

    ''' <summary>
    ''' Typed row. Every property passes the current cell value and the column name to the
    ''' base-class helpers, which read or store the value.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_168Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt740_168 As _740_168DataTable

        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)

            ' Caches the owning table so each property reaches its column field without another
            ' cast. The cast holds because only _740_168DataTable builds these rows.
            dt740_168 = DirectCast(Me.Table, _740_168DataTable)

        End Sub

        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_168.FLAGColumn), dt740_168.FLAGColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_168.FLAGColumn), Value, dt740_168.FLAGColumn.ColumnName)

            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_168.DatVarColumn), dt740_168.DatVarColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_168.DatVarColumn), Value, dt740_168.DatVarColumn.ColumnName)

            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_168.OraVarColumn), dt740_168.OraVarColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_168.OraVarColumn), Value, dt740_168.OraVarColumn.ColumnName)

            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_168.FlagEditColumn), dt740_168.FlagEditColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_168.FlagEditColumn), Value, dt740_168.FlagEditColumn.ColumnName)

            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_168.ChiavePadreDicColumn), dt740_168.ChiavePadreDicColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_168.ChiavePadreDicColumn), Value, dt740_168.ChiavePadreDicColumn.ColumnName)

            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_168.ChiavePadreCustomColumn), dt740_168.ChiavePadreCustomColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_168.ChiavePadreCustomColumn), Value, dt740_168.ChiavePadreCustomColumn.ColumnName)

            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_168.ChiaveCustomColumn), dt740_168.ChiaveCustomColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_168.ChiaveCustomColumn), Value, dt740_168.ChiaveCustomColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' This property passes False as the third argument; the overload below lets the caller
        ''' choose that flag.
        ''' </summary>
        Public Property P91_Importo() As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_168.P91_ImportoColumn), dt740_168.P91_ImportoColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Int64)
                MyBase.SetField(MyBase.Item(dt740_168.P91_ImportoColumn), Value, dt740_168.P91_ImportoColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' Read-only overload of P91_Importo that passes bolNegative through to GetFieldlong
        ''' unchanged.
        ''' </summary>
        Public ReadOnly Property P91_Importo(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_168.P91_ImportoColumn), dt740_168.P91_ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P91_Provenienza() As Int16
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_168.P91_ProvenienzaColumn), dt740_168.P91_ProvenienzaColumn.ColumnName)
            End Get

            Set(ByVal Value As Int16)
                ' Only 0, 1 and 2 pass, because no other Int16 text is a substring of "0|1|2". For
                ' example, 3 gives "3" and 10 gives "10", neither of which is found. A rejected
                ' value shows a message box, is not stored and raises no exception, so the caller
                ' cannot tell it failed.
                If Not "0|1|2".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P91_Provenienza della tabella 740_168", Value.ToString))
                Else
                    MyBase.SetField(MyBase.Item(dt740_168.P91_ProvenienzaColumn), Value, dt740_168.P91_ProvenienzaColumn.ColumnName)
                End If

            End Set
        End Property

        Public Property P91_ProCodFis() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_168.P91_ProCodFisColumn), dt740_168.P91_ProCodFisColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_168.P91_ProCodFisColumn), Value, dt740_168.P91_ProCodFisColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' Unlike P91_Provenienza, this setter stores any Int16 without a range check.
        ''' </summary>
        Public Property P91_ProStato() As Int16
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_168.P91_ProStatoColumn), dt740_168.P91_ProStatoColumn.ColumnName)
            End Get

            Set(ByVal Value As Int16)
                MyBase.SetField(MyBase.Item(dt740_168.P91_ProStatoColumn), Value, dt740_168.P91_ProStatoColumn.ColumnName)

            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_168.Sys_NumArcColumn), dt740_168.Sys_NumArcColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_168.Sys_NumArcColumn), Value, dt740_168.Sys_NumArcColumn.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' The column fills itself for new rows; setting it by hand can collide with a later
        ''' automatic value and break the primary key.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(MyBase.Item(dt740_168.Sys_IdentityColumn), dt740_168.Sys_IdentityColumn.ColumnName)
            End Get

            Set(ByVal Value As Integer)
                MyBase.SetField(MyBase.Item(dt740_168.Sys_IdentityColumn), Value, dt740_168.Sys_IdentityColumn.ColumnName)

            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(MyBase.Item(dt740_168.Sys_NumDicColumn), dt740_168.Sys_NumDicColumn.ColumnName)
            End Get

            Set(ByVal Value As Integer)
                MyBase.SetField(MyBase.Item(dt740_168.Sys_NumDicColumn), Value, dt740_168.Sys_NumDicColumn.ColumnName)

            End Set
        End Property
    End Class
End Class
