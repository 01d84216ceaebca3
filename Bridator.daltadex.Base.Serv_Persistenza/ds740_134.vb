' Defines a typed ADO.NET DataSet with one table named "740_134", a nested typed table that builds
' sixteen columns and a five-column primary key, and a nested row class that exposes each column
' as a typed property. The public constructor builds the table and its columns directly. The
' serialization constructor instead rebuilds them from an "XmlSchema" string and then calls
' InitVars, so the cached table and column fields point at the rebuilt objects. Row properties
' reach their values through those cached column fields, so the fields must be bound before any
' row accessor is used. Clone on both the DataSet and the table repeats the same InitVars binding.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), _
System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_134
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the "740_134" table in Tables. InitClass sets it when the DataSet is
    ''' built directly, and InitVars sets it after deserialization or cloning.
    ''' </summary>
    Private dt740_134 As _740_134DataTable

    Public Sub New()
        MyBase.New()
        ' InitClass creates the table and its columns here. The serialization constructor skips
        ' this path whenever a schema string is present.
        InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' The schema string comes from the serialized payload. When it is Nothing, the class falls
        ' back to building its own table as the parameterless constructor does.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If Not strSchema Is Nothing Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The schema is read into a plain DataSet first. Only the table named "740_134" is
            ' wrapped in the typed table class, so a schema without that table leaves Tables
            ' without it, and InitVars then caches Nothing.
            If Not ds.Tables("740_134") Is Nothing Then
                ' The wrapping constructor copies only the table name, not the columns. The
                ' columns come from the Merge below, because MissingSchemaAction.Add adds every
                ' column of the schema table into this typed table.
                Tables.Add(New _740_134DataTable(ds.Tables("740_134")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge also brings in any other tables in the schema, as plain DataTables. The False
            ' argument leaves the changes pending rather than preserving them.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Binds the cached fields to the merged table and columns. Without this step _740_134
            ' and every row accessor would work with unset fields.
            InitVars()
        Else
            InitClass()
        End If
        ' Loads the serialized row data into the tables that now exist. It must therefore come
        ' after the schema has been rebuilt above.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table field by name and, if that table exists, its column fields. It is
    ''' called after deserialization and by Clone, and it tolerates a missing table by skipping the
    ''' column binding.
    ''' </summary>
    Friend Sub InitVars()
        dt740_134 = CType(Tables("740_134"), _740_134DataTable)

        If Not dt740_134 Is Nothing Then
            dt740_134.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the DataSet from scratch with EnforceConstraints on, so the table's unique key and
    ''' non-null columns are checked when rows are added.
    ''' </summary>
    Private Sub InitClass()
        MyBase.DataSetName = "ds740_134"
        MyBase.EnforceConstraints = True
        dt740_134 = New _740_134DataTable()
        Tables.Add(dt740_134)
    End Sub

    ''' <summary>
    ''' Returning False here and in ShouldSerializeRelations keeps the base DataSet from serializing
    ''' Tables and Relations as separate property values. The schema travels instead through the
    ''' "XmlSchema" entry read by the serialization constructor.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        '
        ' Funzione da Chiamare connd il type della classe da restituire 
        ' per ciclare tutte le tabelle presenti nel dataset se ne trova 
        ' di corrispondenti le restituisce , altrimenti ritorna nothing
        '
        For Each dt As DataTable In Me.Tables
            ' The match is on exact runtime type. A request for a base type such as DataTableBase
            ' itself does not match this table's derived type, and the loop then falls through to
            ' Nothing.
            If Object.Equals(dt.GetType, objtype) Then
                Return CType(dt, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _740_134() As _740_134DataTable
        Get
            Return dt740_134
        End Get
    End Property


    Public Overrides Function Clone() As DataSet
        ' InitVars is needed afterwards because the clone's typed field and column fields must
        ' refer to the clone's own table. Without it they could be unset or could point at the
        ' original's objects.
        Dim cln As ds740_134 = CType(MyBase.Clone, ds740_134)
        cln.InitVars()
        Return cln
    End Function


    ''' <summary>
    ''' Typed table for "740_134". It holds one field per column, exposes each column, and adds
    ''' typed row creation, lookup by key and enumeration over the table's own rows.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_134DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcS37CodFis As DataColumn
        Private dcS37RendAttr As DataColumn
        Private dcS37FlagRendiAcc As DataColumn
        Private dcS37ImpoRendiAcc As DataColumn
        Private dcProvenienza As DataColumn
        Private dcStato As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Direct-construction path: InitClass creates the columns, then table-level settings are
        ''' assigned.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_134")
            InitClass()
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"

        End Sub

        ''' <summary>
        ''' Schema-rebuild path used by the DataSet's serialization constructor. It takes only the
        ''' name from the given table and sets the same table-level settings as the other
        ''' constructor. Columns arrive later by Merge, and InitVars binds them.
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
        ''' Looks up each column by name on the existing table. A name missing from the schema
        ''' leaves its field Nothing, and that row property then fails when used.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcS37CodFis = MyBase.Columns("S37CodFis")
            dcS37RendAttr = MyBase.Columns("S37RendAttr")
            dcS37FlagRendiAcc = MyBase.Columns("S37FlagRendiAcc")
            dcS37ImpoRendiAcc = MyBase.Columns("S37ImpoRendiAcc")
            dcProvenienza = MyBase.Columns("Provenienza")
            dcStato = MyBase.Columns("Stato")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is enforced by ADO.NET on assignment. For example, a two-character FLAG
            ' value is rejected, and so is a 17-character S37CodFis value.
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
            ' Only the three Chiave columns carry the "PK" extended property. The primary key
            ' declared below spans five columns, adding Sys_NumArc and Sys_Identity.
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
            dcS37CodFis = New DataColumn("S37CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcS37CodFis.MaxLength = 16
            MyBase.Columns.Add(dcS37CodFis)
            ' The numeric columns have no MaxLength and no default, so a new row leaves them
            ' DBNull until set.
            dcS37RendAttr = New DataColumn("S37RendAttr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS37RendAttr)
            dcS37FlagRendiAcc = New DataColumn("S37FlagRendiAcc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS37FlagRendiAcc)
            dcS37ImpoRendiAcc = New DataColumn("S37ImpoRendiAcc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS37ImpoRendiAcc)
            dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcProvenienza)
            dcStato = New DataColumn("Stato", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcStato)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' Auto-increment with seed 1 and step 1 gives the first added row Sys_Identity 1, the
            ' next 2, and so on. This keeps the last key column distinct even when the other four
            ' key parts repeat.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic is non-null with no default or auto-increment. A row must get a value
            ' here before Add_740_134Row, or adding it fails.
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            ' The True argument makes this five-column unique constraint the table's primary key.
            ' FindByKey depends on that key and on its column order.
            MyBase.Constraints.Add(New UniqueConstraint("Uqc740_134", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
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

        Public ReadOnly Property S37CodFisColumn() As DataColumn
            Get
                Return dcS37CodFis
            End Get
        End Property

        Public ReadOnly Property S37RendAttrColumn() As DataColumn
            Get
                Return dcS37RendAttr
            End Get
        End Property

        Public ReadOnly Property S37FlagRendiAccColumn() As DataColumn
            Get
                Return dcS37FlagRendiAcc
            End Get
        End Property

        Public ReadOnly Property S37ImpoRendiAccColumn() As DataColumn
            Get
                Return dcS37ImpoRendiAcc
            End Get
        End Property

        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return dcProvenienza
            End Get
        End Property

        Public ReadOnly Property StatoColumn() As DataColumn
            Get
                Return dcStato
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
        ''' Counts every entry in Rows, including rows marked deleted but not yet accepted. The same
        ''' indexing applies to Item.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_134Row
            Get
                Return CType(MyBase.Rows(index), _740_134Row)
            End Get
        End Property

        ''' <summary>
        ''' Like the DataSet Clone, this rebinds the column fields by name so the Column properties
        ''' and row accessors address the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _740_134DataTable = CType(MyBase.Clone, _740_134DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Returns a detached row typed as _740_134Row, because NewRowFromBuilder creates that
        ''' class. The row is not in the table until Add_740_134Row is called.
        ''' </summary>
        Public Function New_740_134Row() As _740_134Row
            Return CType(MyBase.NewRow, _740_134Row)
        End Function

        Public Sub Remove_740_134Row(ByVal row As _740_134Row)
            ' Rows.Remove takes the row out immediately instead of marking it deleted, so no
            ' deletion remains pending for a later save.
            MyBase.Rows.Remove(row)
        End Sub

        Public Sub Add_740_134Row(ByVal row As _740_134Row)
            ' Adding the row is when the primary key, the non-null Sys_NumDic rule and the
            ' MaxLength limits are checked, and when Sys_Identity receives its next auto-increment
            ' value.
            MyBase.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Lets For Each over the table yield its DataRow objects directly.
            Return MyBase.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Every row the table creates, including through NewRow and during Merge or Clone, is
        ''' built as _740_134Row. The cast in New_740_134Row and Item therefore holds.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_134Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_134Row)
        End Function


        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Int32) As _740_134Row
            ' The key values must follow the constraint's column order: three Chiave strings, then
            ' Sys_NumArc, then Sys_Identity. For example, ("A","B","C","D",5) matches only the row
            ' holding exactly those five values, and no match returns Nothing.
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_134Row)
        End Function

    End Class

    '
    ' Classe che rappresenta il generico record del DB
    '
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_134Row
        Inherits DataRowBase
        ''' <summary>
        ''' Owning table cached once at construction. Each property looks up its column through it,
        ''' so a row always reads the columns of the table that created it.
        ''' </summary>
        Private dt740_134 As _740_134DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt740_134 = CType(Me.Table, _740_134DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' Each accessor passes the column's value together with its name to the base
                ' helpers, so any error or conversion those helpers report can name the column.
                Return MyBase.GetFieldString(MyBase.Item(dt740_134.FLAGColumn), dt740_134.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_134.FLAGColumn), Value, dt740_134.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_134.DatVarColumn), dt740_134.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_134.DatVarColumn), Value, dt740_134.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_134.OraVarColumn), dt740_134.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_134.OraVarColumn), Value, dt740_134.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_134.FlagEditColumn), dt740_134.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_134.FlagEditColumn), Value, dt740_134.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_134.ChiavePadreDicColumn), dt740_134.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_134.ChiavePadreDicColumn), Value, dt740_134.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_134.ChiavePadreCustomColumn), dt740_134.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_134.ChiavePadreCustomColumn), Value, dt740_134.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_134.ChiaveCustomColumn), dt740_134.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_134.ChiaveCustomColumn), Value, dt740_134.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property S37CodFis() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_134.S37CodFisColumn), dt740_134.S37CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_134.S37CodFisColumn), Value, dt740_134.S37CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property S37RendAttr() As Int64
            '+++VALIDAZIONE (Property):
            Get
                ' The plain getter always passes False as the third argument. The overload below
                ' lets the caller choose that flag instead.
                Return MyBase.GetFieldlong(MyBase.Item(dt740_134.S37RendAttrColumn), dt740_134.S37RendAttrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)

                MyBase.SetField(MyBase.Item(dt740_134.S37RendAttrColumn), Value, dt740_134.S37RendAttrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload indexed by bolNegative that only reads; values are assigned through the
        ''' parameterless S37RendAttr.
        ''' </summary>
        Public ReadOnly Property S37RendAttr(ByVal bolNegative As Boolean) As Int64
            '+++VALIDAZIONE (Property):
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_134.S37RendAttrColumn), dt740_134.S37RendAttrColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property S37FlagRendiAcc() As Int16
            '+++VALIDAZIONE (Property):
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_134.S37FlagRendiAccColumn), dt740_134.S37FlagRendiAccColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' The check is a substring test on "0|1". Of Int16 values only 0 and 1 produce a
                ' matching text, so 2 or -1 would be rejected.
                If Not "0|1".Contains(Value.ToString) Then
                    ' A rejected value shows a message box and leaves the field unchanged, with no
                    ' exception, so callers get no signal beyond the message.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S37FlagRendiAcc della tabella 740_134", Value.ToString))
                    Exit Property
                End If

                MyBase.SetField(MyBase.Item(dt740_134.S37FlagRendiAccColumn), Value, dt740_134.S37FlagRendiAccColumn.ColumnName)
            End Set
        End Property


        Public Property S37ImpoRendiAcc() As Int64
            '+++VALIDAZIONE (Property):
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_134.S37ImpoRendiAccColumn), dt740_134.S37ImpoRendiAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)

                MyBase.SetField(MyBase.Item(dt740_134.S37ImpoRendiAccColumn), Value, dt740_134.S37ImpoRendiAccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as the S37RendAttr overload, passing the caller's bolNegative through to
        ''' GetFieldlong.
        ''' </summary>
        Public ReadOnly Property S37ImpoRendiAcc(ByVal bolNegative As Boolean) As Int64
            '+++VALIDAZIONE (Property):
            Get
                Return MyBase.GetFieldlong(MyBase.Item(dt740_134.S37ImpoRendiAccColumn), dt740_134.S37ImpoRendiAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Provenienza() As Int16
            '+++VALIDAZIONE (Property):
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_134.ProvenienzaColumn), dt740_134.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)

                MyBase.SetField(MyBase.Item(dt740_134.ProvenienzaColumn), Value, dt740_134.ProvenienzaColumn.ColumnName)
            End Set
        End Property

        Public Property Stato() As Int16
            '+++VALIDAZIONE (Property):
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dt740_134.StatoColumn), dt740_134.StatoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)

                MyBase.SetField(MyBase.Item(dt740_134.StatoColumn), Value, dt740_134.StatoColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_134.Sys_NumArcColumn), dt740_134.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_134.Sys_NumArcColumn), Value, dt740_134.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Normally left for auto-increment to fill when the row is added. Setting it explicitly
        ''' can collide with another row's key and break the unique constraint.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return MyBase.GetFieldInt(MyBase.Item(dt740_134.Sys_IdentityColumn), dt740_134.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                MyBase.SetField(MyBase.Item(dt740_134.Sys_IdentityColumn), Value, dt740_134.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Must be set before the row is added, because the column allows no DBNull and has no
        ''' default.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return MyBase.GetFieldInt(MyBase.Item(dt740_134.Sys_NumDicColumn), dt740_134.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                MyBase.SetField(MyBase.Item(dt740_134.Sys_NumDicColumn), Value, dt740_134.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
