'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_422
	Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
	
    ''' <summary>
    ''' Cached reference to the single typed table this DataSet holds. The constructors, InitVars
    ''' and InitClass keep it pointing at the table named "740_422" in Me.Tables, so the _740_422
    ''' property can return it without a lookup by name.
    ''' </summary>
    Private dt740_422 As _740_422DataTable
	
	''' <summary>
	''' Builds a new, empty DataSet. InitClass creates the typed table with all its columns and its
	''' key constraint, so the table is usable at once.
	''' </summary>
	Public Sub New()
		MyBase.New
		Me.InitClass
	End Sub
	
    ''' <summary>
    ''' Deserialization path. If the serialized payload carries an "XmlSchema" entry, the typed
    ''' table is rebuilt from that schema. If it does not, the default structure from InitClass is
    ''' used. In both cases the serialized data is then loaded by GetSerializationData.
    ''' </summary>
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' The value is read as a String. If the entry is absent or holds Nothing, the Else branch
        ' builds the default structure instead.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet
            ' The schema text is parsed into a scratch DataSet. Only its structure is used here,
            ' to learn table names, columns and settings before they are copied into Me.
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))

            ' The typed table is created only when the schema has a table named "740_422". Its
            ' one-argument constructor takes only the name and skips InitClass, so at this point
            ' the new table has no columns.
            If Not (ds.Tables("740_422") Is Nothing) Then
                Me.Tables.Add(New _740_422DataTable(ds.Tables("740_422")))
            End If

            ' The DataSet name and the constraint setting come from the serialized schema, not
            ' from the defaults in InitClass.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add, merging the scratch DataSet adds the schema's columns
            ' to the empty typed table that has the same name. That is how the table added above
            ' gets its columns.
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            ' Must run after the Merge, because InitVars looks the columns up by name and would
            ' find none before it. If the schema had no "740_422" table, dt740_422 stays Nothing.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' Runs last on both branches, so the serialized rows are loaded into a table whose columns
        ' already exist.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Re-points the cached table field at whatever table named "740_422" is now in Tables, then
    ''' lets that table re-point its own column fields. Tables("740_422") returns Nothing when no
    ''' such table exists. A table of that name that is not a _740_422DataTable makes the CType
    ''' throw.
    ''' </summary>
    Friend Sub InitVars()
        dt740_422 = CType(Me.Tables("740_422"), _740_422DataTable)

        ' The Nothing check lets a DataSet that lacks the table still initialise, without a
        ' NullReferenceException.
        If (Not (dt740_422) Is Nothing) Then dt740_422.InitVars()
    End Sub

    ''' <summary>
    ''' Default structure, used by the public constructor and when no schema was serialized. It adds
    ''' exactly one typed table, whose own constructor has already built its columns and key
    ''' constraint.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_422"
        ' With this on, rows that break the table's unique key are rejected as they are added or
        ' edited, not when constraints are checked later.
        Me.EnforceConstraints = True
        dt740_422 = New _740_422DataTable
        Me.Tables.Add(dt740_422)
    End Sub

    ''' <summary>
    ''' Returning False tells the DataSet serialization support that the Tables collection need not
    ''' be written out as a property. The table is recreated by InitClass or from the "XmlSchema"
    ''' entry.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same treatment for Relations. This DataSet defines no relations of its own.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype. For example,
    ''' GetType(_740_422DataTable) returns the table, while GetType(DataTableBase) returns Nothing,
    ''' because no table is exactly that base type.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim Table As DataTable
        For Each Table In Me.Tables
            ' The comparison is exact type equality, so subclasses do not match. The CType
            ' succeeds only because a matching table's type equals objtype. If objtype is not
            ' derived from DataTableBase, the cast throws.
            If Object.Equals(Table.GetType, objtype) Then Return CType(Table, Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase)
        Next
        ' Nothing is returned when no table matches, including when Tables is empty.
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached typed table. It is Nothing when deserialization produced no table of that
    ''' name.
    ''' </summary>
    Public ReadOnly Property _740_422() As _740_422DataTable
        Get
            Return dt740_422
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the structure without the rows. InitVars then re-points dt740_422, and
    ''' the column fields inside it, at the clone's own table, found by name.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ds740_422 = CType(MyBase.Clone, ds740_422)
        cln.InitVars()
        Return cln
    End Function

	'''<summary>
	'''Represents the strongly named DataTable class.
	'''</summary>
	<Global.System.Diagnostics.DebuggerStepThrough()>  _
	Public Class _740_422DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Each dc field caches one DataColumn of this table. InitClass sets them while creating
        ''' the columns, and InitVars sets them by name after a clone or merge. The typed row
        ''' properties read the columns through these fields.
        ''' </summary>
        Private dcFLAG As DataColumn

        Private dcDatVar As DataColumn

        Private dcOraVar As DataColumn

        Private dcFlagEdit As DataColumn

        Private dcKeyDic As DataColumn

        Private dcKeyRagSoc As DataColumn

        Private dcKeyCodFis As DataColumn

        Private dcKeyCodAnag As DataColumn

        Private dcCompilata As DataColumn

        Private dcChiusa As DataColumn

        Private dcStampata As DataColumn

        Private dcScaricata As DataColumn

        Private dcInviata As DataColumn

        Private dcAccolta As DataColumn

        Private dcScartata As DataColumn

        Private dcTipoDich As DataColumn

        Private dcNoPresDich As DataColumn

        Private dcSimulazione As DataColumn

        Private dcStatoMessaggiRedd As DataColumn

        Private dcStatoTelDich As DataColumn

        Private dcSys_Identity As DataColumn

        Private dcSys_ProcessId As DataColumn

        Private dcSys_UserNumber As DataColumn

        ''' <summary>
        ''' Normal constructor. It builds all columns and the four-column primary key, then sets the
        ''' base-class properties that both constructors share.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_422")
            Me.InitClass()
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Used only during deserialization. It copies just the table name from the given table and
        ''' builds no columns, because the enclosing Merge supplies them. Its base-property
        ''' assignments must stay in step with the other constructor.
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
        ''' Re-binds every column field by name from the current Columns collection. Columns(name)
        ''' yields Nothing for a name that is absent, so any typed accessor for that column would
        ''' then fail. It must run after the columns exist.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcKeyDic = MyBase.Columns("KeyDic")
            Me.dcKeyRagSoc = MyBase.Columns("KeyRagSoc")
            Me.dcKeyCodFis = MyBase.Columns("KeyCodFis")
            Me.dcKeyCodAnag = MyBase.Columns("KeyCodAnag")
            Me.dcCompilata = MyBase.Columns("Compilata")
            Me.dcChiusa = MyBase.Columns("Chiusa")
            Me.dcStampata = MyBase.Columns("Stampata")
            Me.dcScaricata = MyBase.Columns("Scaricata")
            Me.dcInviata = MyBase.Columns("Inviata")
            Me.dcAccolta = MyBase.Columns("Accolta")
            Me.dcScartata = MyBase.Columns("Scartata")
            Me.dcTipoDich = MyBase.Columns("TipoDich")
            Me.dcNoPresDich = MyBase.Columns("NoPresDich")
            Me.dcSimulazione = MyBase.Columns("Simulazione")
            Me.dcStatoMessaggiRedd = MyBase.Columns("StatoMessaggiRedd")
            Me.dcStatoTelDich = MyBase.Columns("StatoTelDich")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            Me.dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
        End Sub

        ''' <summary>
        ''' Creates the columns in a fixed order. Each string column gets a MaxLength, so a longer
        ''' value is rejected when it is stored. The three Sys_ columns come last, followed by the
        ''' key constraint that uses them.
        ''' </summary>
        Private Sub InitClass()
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' A MaxLength of 1 means, for example, that "S" is accepted but "SI" raises an
            ' ArgumentException when it is stored.
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcKeyDic = New System.Data.DataColumn("KeyDic", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcKeyDic.MaxLength = 4
            ' "PK" is only an extended property that other code can read. It is set on KeyDic,
            ' KeyRagSoc, KeyCodFis, KeyCodAnag and Stampata. The key the table actually enforces
            ' is the constraint at the end of this method.
            Me.dcKeyDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcKeyDic)
            Me.dcKeyRagSoc = New System.Data.DataColumn("KeyRagSoc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcKeyRagSoc.MaxLength = 40
            Me.dcKeyRagSoc.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcKeyRagSoc)
            Me.dcKeyCodFis = New System.Data.DataColumn("KeyCodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcKeyCodFis.MaxLength = 17
            Me.dcKeyCodFis.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcKeyCodFis)
            Me.dcKeyCodAnag = New System.Data.DataColumn("KeyCodAnag", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcKeyCodAnag.MaxLength = 12
            Me.dcKeyCodAnag.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcKeyCodAnag)
            Me.dcCompilata = New System.Data.DataColumn("Compilata", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompilata.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompilata)
            Me.dcChiusa = New System.Data.DataColumn("Chiusa", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiusa.MaxLength = 1
            MyBase.Columns.Add(Me.dcChiusa)
            Me.dcStampata = New System.Data.DataColumn("Stampata", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcStampata.MaxLength = 1
            Me.dcStampata.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcStampata)
            Me.dcScaricata = New System.Data.DataColumn("Scaricata", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcScaricata.MaxLength = 1
            MyBase.Columns.Add(Me.dcScaricata)
            Me.dcInviata = New System.Data.DataColumn("Inviata", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcInviata.MaxLength = 1
            MyBase.Columns.Add(Me.dcInviata)
            Me.dcAccolta = New System.Data.DataColumn("Accolta", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAccolta.MaxLength = 1
            MyBase.Columns.Add(Me.dcAccolta)
            Me.dcScartata = New System.Data.DataColumn("Scartata", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcScartata.MaxLength = 1
            MyBase.Columns.Add(Me.dcScartata)
            ' Numeric column with no MaxLength. It is read back through GetFieldShort in the row
            ' class.
            Me.dcTipoDich = New System.Data.DataColumn("TipoDich", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTipoDich)
            Me.dcNoPresDich = New System.Data.DataColumn("NoPresDich", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcNoPresDich.MaxLength = 1
            MyBase.Columns.Add(Me.dcNoPresDich)
            Me.dcSimulazione = New System.Data.DataColumn("Simulazione", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSimulazione.MaxLength = 1
            MyBase.Columns.Add(Me.dcSimulazione)
            Me.dcStatoMessaggiRedd = New System.Data.DataColumn("StatoMessaggiRedd", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiRedd)
            Me.dcStatoTelDich = New System.Data.DataColumn("StatoTelDich", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoTelDich)
            ' Row identity column. It may not be null and is filled automatically: with seed 1 and
            ' step 1, the first row gets 1, the next 2, and so on.
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_ProcessId = New System.Data.DataColumn("Sys_ProcessId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_ProcessId)
            Me.dcSys_UserNumber = New System.Data.DataColumn("Sys_UserNumber", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_UserNumber)
            ' Passing True makes this constraint the table's primary key on KeyDic, Stampata,
            ' Sys_ProcessId and Sys_UserNumber. Those four columns then reject nulls, and two rows
            ' with the same four values cannot both be in the table. Rows.Find depends on this key
            ' and its column order.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_422", New DataColumn() { _
                            Me.dcKeyDic, _
                            Me.dcStampata, _
                            Me.dcSys_ProcessId, _
                            Me.dcSys_UserNumber}, True))
        End Sub

        ''' <summary>
        ''' The Column accessors return the cached DataColumn fields. The row class reads and writes
        ''' values through them, so they are Nothing until InitClass or InitVars has run.
        ''' </summary>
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

        Public ReadOnly Property KeyDicColumn() As DataColumn
            Get
                Return Me.dcKeyDic
            End Get
        End Property

        Public ReadOnly Property KeyRagSocColumn() As DataColumn
            Get
                Return Me.dcKeyRagSoc
            End Get
        End Property

        Public ReadOnly Property KeyCodFisColumn() As DataColumn
            Get
                Return Me.dcKeyCodFis
            End Get
        End Property

        Public ReadOnly Property KeyCodAnagColumn() As DataColumn
            Get
                Return Me.dcKeyCodAnag
            End Get
        End Property

        Public ReadOnly Property CompilataColumn() As DataColumn
            Get
                Return Me.dcCompilata
            End Get
        End Property

        Public ReadOnly Property ChiusaColumn() As DataColumn
            Get
                Return Me.dcChiusa
            End Get
        End Property

        Public ReadOnly Property StampataColumn() As DataColumn
            Get
                Return Me.dcStampata
            End Get
        End Property

        Public ReadOnly Property ScaricataColumn() As DataColumn
            Get
                Return Me.dcScaricata
            End Get
        End Property

        Public ReadOnly Property InviataColumn() As DataColumn
            Get
                Return Me.dcInviata
            End Get
        End Property

        Public ReadOnly Property AccoltaColumn() As DataColumn
            Get
                Return Me.dcAccolta
            End Get
        End Property

        Public ReadOnly Property ScartataColumn() As DataColumn
            Get
                Return Me.dcScartata
            End Get
        End Property

        Public ReadOnly Property TipoDichColumn() As DataColumn
            Get
                Return Me.dcTipoDich
            End Get
        End Property

        Public ReadOnly Property NoPresDichColumn() As DataColumn
            Get
                Return Me.dcNoPresDich
            End Get
        End Property

        Public ReadOnly Property SimulazioneColumn() As DataColumn
            Get
                Return Me.dcSimulazione
            End Get
        End Property

        Public ReadOnly Property StatoMessaggiReddColumn() As DataColumn
            Get
                Return Me.dcStatoMessaggiRedd
            End Get
        End Property

        Public ReadOnly Property StatoTelDichColumn() As DataColumn
            Get
                Return Me.dcStatoTelDich
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                Return Me.dcSys_ProcessId
            End Get
        End Property

        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                Return Me.dcSys_UserNumber
            End Get
        End Property

        ''' <summary>
        ''' Number of rows in the table, including rows marked Deleted but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed access by position. An index outside 0 to Count-1 throws. The cast holds because
        ''' NewRowFromBuilder makes every row of this table a _740_422Row.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_422Row
            Get
                Return CType(Me.Rows(index), _740_422Row)
            End Get
        End Property

        ''' <summary>
        ''' The base Clone copies the column structure and constraints but not the rows. InitVars
        ''' re-points the clone's column fields at its own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _740_422DataTable = CType(MyBase.Clone, _740_422DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Returns a detached typed row with the table's schema. It is not part of Rows until it is
        ''' passed to Add_740_422Row.
        ''' </summary>
        Public Function New_740_422Row() As _740_422Row
            Return CType(Me.NewRow, _740_422Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely. Unlike Delete, it leaves no
        ''' row in the Deleted state for a later update to act on.
        ''' </summary>
        Public Sub Remove_740_422Row(ByVal row As _740_422Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the primary key. A null in one of the four key columns, or a duplicate
        ''' combination of them, throws, and so does a row that already belongs to a table.
        ''' </summary>
        Public Sub Add_740_422Row(ByVal row As _740_422Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the rows as their stored type, so a For Each can cast each item to
        ''' _740_422Row.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataTable calls this hook whenever it creates a row, including through NewRow, Merge and
        ''' loading data. That is why every row of this table is a _740_422Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _740_422Row(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which element type to use when it builds row arrays, such as the arrays
        ''' Select returns.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_740_422Row)
        End Function

        ''' <summary>
        ''' Finds a row by the primary key defined in InitClass. The arguments must follow the key's
        ''' column order: KeyDic, Stampata, Sys_ProcessId, Sys_UserNumber.
        ''' </summary>
        Public Function FindByKey( _
                            ByVal KeyDic As String, _
                            ByVal Stampata As String, _
                            ByVal Sys_ProcessId As Integer, _
                            ByVal Sys_UserNumber As Integer) As _740_422Row
            ' Returns Nothing when no row matches. Rows.Find throws if the table has no primary
            ' key.
            Return CType(Me.Rows.Find(New Object() {KeyDic, Stampata, Sys_ProcessId, Sys_UserNumber}), _740_422Row)
        End Function


    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
	<Global.System.Diagnostics.DebuggerStepThrough()>   _
	Public Class _740_422Row
		Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The owning typed table, cached once so each property can reach its column without a
        ''' lookup by name.
        ''' </summary>
        Private dt740_422 As _740_422DataTable

		''' <summary>
		''' Called only through the table's NewRowFromBuilder. Me.Table is already the creating
		''' table, so the cast fails if this row is built for any other table type.
		''' </summary>
		Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
			MyBase.New(rb)
            Me.dt740_422 = CType(Me.Table, _740_422DataTable)
		End Sub
		
        ''' <summary>
        ''' Each property reads its value through the base class's typed getter and writes it
        ''' through SetField, both using the column cached in the owning table. A row detached from
        ''' a table that has no columns bound would fail here.
        ''' </summary>
        Public Property FLAG() As String
            Get
                With Me
                    Return .GetFieldString(Me.dt740_422.FLAGColumn)
                End With
            End Get
            Set(ByVal value As [String])
                With Me
                    .SetField(Me.dt740_422.FLAGColumn, value)
                End With
            End Set
        End Property

        Public Property DatVar() As String
            Get
                With Me
                    Return .GetFieldString(Me.dt740_422.DatVarColumn)
                End With
            End Get
            Set(ByVal value As [String])
                With Me
                    .SetField(Me.dt740_422.DatVarColumn, value)
                End With
            End Set
        End Property

        Public Property OraVar() As String
            Get
                With Me
                    Return .GetFieldString(Me.dt740_422.OraVarColumn)
                End With
            End Get
            Set(ByVal value As [String])
                With Me
                    .SetField(Me.dt740_422.OraVarColumn, value)
                End With
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                With Me
                    Return .GetFieldString(Me.dt740_422.FlagEditColumn)
                End With
            End Get
            Set(ByVal value As [String])
                With Me
                    .SetField(Me.dt740_422.FlagEditColumn, value)
                End With
            End Set
        End Property

        ''' <summary>
        ''' KeyDic is part of the primary key. Changing it on a row that is in the table is checked
        ''' against the other rows' keys, and the column was declared with MaxLength 4.
        ''' </summary>
        Public Property KeyDic() As String
            Get
                With Me
                    Return .GetFieldString(Me.dt740_422.KeyDicColumn)
                End With
            End Get
            Set(ByVal value As [String])
                With Me
                    .SetField(Me.dt740_422.KeyDicColumn, value)
                End With
            End Set
        End Property

        Public Property KeyRagSoc() As String
            Get
                With Me
                    Return .GetFieldString(Me.dt740_422.KeyRagSocColumn)
                End With
            End Get
            Set(ByVal value As [String])
                With Me
                    .SetField(Me.dt740_422.KeyRagSocColumn, value)
                End With
            End Set
        End Property

        Public Property KeyCodFis() As String
            Get
                With Me
                    Return .GetFieldString(Me.dt740_422.KeyCodFisColumn)
                End With
            End Get
            Set(ByVal value As [String])
                With Me
                    .SetField(Me.dt740_422.KeyCodFisColumn, value)
                End With
            End Set
        End Property

        Public Property KeyCodAnag() As String
            Get
                With Me
                    Return .GetFieldString(Me.dt740_422.KeyCodAnagColumn)
                End With
            End Get
            Set(ByVal value As [String])
                With Me
                    .SetField(Me.dt740_422.KeyCodAnagColumn, value)
                End With
            End Set
        End Property

        Public Property Compilata() As String
            Get
                With Me
                    Return .GetFieldString(Me.dt740_422.CompilataColumn)
                End With
            End Get
            Set(ByVal value As [String])
                With Me
                    .SetField(Me.dt740_422.CompilataColumn, value)
                End With
            End Set
        End Property

        Public Property Chiusa() As String
            Get
                With Me
                    Return .GetFieldString(Me.dt740_422.ChiusaColumn)
                End With
            End Get
            Set(ByVal value As [String])
                With Me
                    .SetField(Me.dt740_422.ChiusaColumn, value)
                End With
            End Set
        End Property

        ''' <summary>
        ''' Stampata is both a one-character column and part of the primary key. A new value must
        ''' keep the row's four-column key unique.
        ''' </summary>
        Public Property Stampata() As String
            Get
                With Me
                    Return .GetFieldString(Me.dt740_422.StampataColumn)
                End With
            End Get
            Set(ByVal value As [String])
                With Me
                    .SetField(Me.dt740_422.StampataColumn, value)
                End With
            End Set
        End Property

        Public Property Scaricata() As String
            Get
                With Me
                    Return .GetFieldString(Me.dt740_422.ScaricataColumn)
                End With
            End Get
            Set(ByVal value As [String])
                With Me
                    .SetField(Me.dt740_422.ScaricataColumn, value)
                End With
            End Set
        End Property

        Public Property Inviata() As String
            Get
                With Me
                    Return .GetFieldString(Me.dt740_422.InviataColumn)
                End With
            End Get
            Set(ByVal value As [String])
                With Me
                    .SetField(Me.dt740_422.InviataColumn, value)
                End With
            End Set
        End Property

        Public Property Accolta() As String
            Get
                With Me
                    Return .GetFieldString(Me.dt740_422.AccoltaColumn)
                End With
            End Get
            Set(ByVal value As [String])
                With Me
                    .SetField(Me.dt740_422.AccoltaColumn, value)
                End With
            End Set
        End Property

        Public Property Scartata() As String
            Get
                With Me
                    Return .GetFieldString(Me.dt740_422.ScartataColumn)
                End With
            End Get
            Set(ByVal value As [String])
                With Me
                    .SetField(Me.dt740_422.ScartataColumn, value)
                End With
            End Set
        End Property

        ''' <summary>
        ''' Short columns are read through GetFieldShort rather than GetFieldString. The setter
        ''' takes a Short, so callers must narrow wider integers themselves.
        ''' </summary>
        Public Property TipoDich() As Short
            Get
                With Me
                    Return .GetFieldShort(Me.dt740_422.TipoDichColumn)
                End With
            End Get
            Set(ByVal value As Short)
                With Me
                    .SetField(Me.dt740_422.TipoDichColumn, value)
                End With
            End Set
        End Property

        Public Property NoPresDich() As String
            Get
                With Me
                    Return .GetFieldString(Me.dt740_422.NoPresDichColumn)
                End With
            End Get
            Set(ByVal value As [String])
                With Me
                    .SetField(Me.dt740_422.NoPresDichColumn, value)
                End With
            End Set
        End Property

        Public Property Simulazione() As String
            Get
                With Me
                    Return .GetFieldString(Me.dt740_422.SimulazioneColumn)
                End With
            End Get
            Set(ByVal value As [String])
                With Me
                    .SetField(Me.dt740_422.SimulazioneColumn, value)
                End With
            End Set
        End Property

        Public Property StatoMessaggiRedd() As Short
            Get
                With Me
                    Return .GetFieldShort(Me.dt740_422.StatoMessaggiReddColumn)
                End With
            End Get
            Set(ByVal value As Short)
                With Me
                    .SetField(Me.dt740_422.StatoMessaggiReddColumn, value)
                End With
            End Set
        End Property

        Public Property StatoTelDich() As Short
            Get
                With Me
                    Return .GetFieldShort(Me.dt740_422.StatoTelDichColumn)
                End With
            End Get
            Set(ByVal value As Short)
                With Me
                    .SetField(Me.dt740_422.StatoTelDichColumn, value)
                End With
            End Set
        End Property

        ''' <summary>
        ''' Normally filled by the column's auto-increment. Setting it explicitly overrides the
        ''' generated number for this row.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                With Me
                    Return .GetFieldInt(Me.dt740_422.Sys_IdentityColumn)
                End With
            End Get
            Set(ByVal value As Integer)
                With Me
                    .SetField(Me.dt740_422.Sys_IdentityColumn, value)
                End With
            End Set
        End Property

        ''' <summary>
        ''' Sys_ProcessId is one of the four primary key columns, so FindByKey needs its value to
        ''' locate the row.
        ''' </summary>
        Public Property Sys_ProcessId() As Integer
            Get
                With Me
                    Return .GetFieldInt(Me.dt740_422.Sys_ProcessIdColumn)
                End With
            End Get
            Set(ByVal value As Integer)
                With Me
                    .SetField(Me.dt740_422.Sys_ProcessIdColumn, value)
                End With
            End Set
        End Property

        ''' <summary>
        ''' Sys_UserNumber completes the primary key. Two rows that agree on KeyDic, Stampata and
        ''' Sys_ProcessId must differ here.
        ''' </summary>
        Public Property Sys_UserNumber() As Integer
            Get
                With Me
                    Return .GetFieldInt(Me.dt740_422.Sys_UserNumberColumn)
                End With
            End Get
            Set(ByVal value As Integer)
                With Me
                    .SetField(Me.dt740_422.Sys_UserNumberColumn, value)
                End With
            End Set
        End Property

    End Class

End Class
