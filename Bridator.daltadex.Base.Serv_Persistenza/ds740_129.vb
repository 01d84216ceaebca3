' Defines a typed DataSet holding one table named "740_129" with sixteen columns, plus a typed
' table class and a typed row class that expose those columns as properties. A new instance builds
' the schema in code via InitClass; a deserialized instance rebuilds it from an embedded XML
' schema, merges it in, then calls InitVars so the cached column fields point at the merged
' columns. Rows reach their table through a cached typed reference and read or write fields
' through base-class helpers keyed by column name. The table's five-column unique constraint
' doubles as its primary key, which FindByKey depends on.
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_129
   Inherits DataSetBase

   ''' <summary>
   ''' Builds a fresh instance with the table and all its columns defined by InitClass; no rows are
   ''' present afterwards.
   ''' </summary>
   Public Sub New()
      Call InitClass()
   End Sub

   ''' <summary>
   ''' Deserialization constructor: info.GetValue throws if the "XmlSchema" entry is absent, while a
   ''' Nothing value falls back to building the schema from code.
   ''' </summary>
   Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, _
                        ByVal context As System.Runtime.Serialization.StreamingContext)
      Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
      If Not (strSchema Is Nothing) Then
         ' A scratch DataSet receives the schema only; ReadXmlSchema loads no rows, so the Merge
         ' below brings tables, columns and constraints, not data.
         Dim ds As DataSet = New DataSet()
         ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
         If Not (ds.Tables("740_129") Is Nothing) Then
            ' The table constructor taking a DataTable copies only the name and settings, not
            ' columns, so this table starts without columns until the Merge adds them.
            Me.Tables.Add(New _740_129DataTable(ds.Tables("740_129")))
         End If
         Me.DataSetName = ds.DataSetName
         Me.EnforceConstraints = ds.EnforceConstraints
         ' preserveChanges False plus MissingSchemaAction.Add makes the merge add every column and
         ' constraint from the schema to the matching table in this DataSet.
         Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
         ' Must follow the Merge: before it the typed table has no columns, so InitVars would bind
         ' every column field to Nothing.
         Call InitVars()
      Else
         Call InitClass()
      End If
      ' Runs on both branches, after the schema is in place.
      GetSerializationData(info, context)
   End Sub

   ''' <summary>
   ''' Rebinds the cached table field and, through the table's own InitVars, its column fields by
   ''' name; needed after deserialization and cloning. If no "740_129" table exists the field stays
   ''' Nothing and every typed access through it fails.
   ''' </summary>
   Friend Sub InitVars()
      ' CType of a missing table yields Nothing, but a table of another type throws
      ' InvalidCastException.
      Me.dt740_129 = CType(Me.Tables("740_129"), _740_129DataTable)
      If Not (Me.dt740_129 Is Nothing) Then
         Me.dt740_129.InitVars()
      End If
   End Sub

   ''' <summary>
   ''' Used only when no schema is available; the table's parameterless constructor defines all
   ''' columns and the key constraint itself.
   ''' </summary>
   Private Sub InitClass()
      Me.DataSetName = "ds740_129"
      ' With constraints enforced, adding a row that breaks the unique key or leaves a non-null
      ' column empty raises an exception at once instead of on a later check.
      Me.EnforceConstraints = True
      Me.dt740_129 = New _740_129DataTable()
      Me.Tables.Add(Me.dt740_129)
   End Sub

   ''' <summary>
   ''' Returning False keeps design-time serialization from writing out the Tables collection; the
   ''' schema is built in code or restored from the XmlSchema entry instead.
   ''' </summary>
   Protected Overrides Function ShouldSerializeTables() As Boolean
      Return False
   End Function

   Protected Overrides Function ShouldSerializeRelations() As Boolean
      Return False
   End Function

   ''' <summary>
   ''' Compares exact runtime types, so a table of a derived type does not match objtype; the first
   ''' exact match wins and Nothing comes back when none matches.
   ''' </summary>
   Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
      Dim itm As DataTable
      For Each itm In Me.Tables
         If Object.Equals(itm.GetType, objtype) Then
            Return itm
         End If
      Next
      Return Nothing
   End Function

   ''' <summary>
   ''' Typed table for "740_129": defines the columns, caches them in private fields and makes
   ''' NewRow produce _740_129Row objects.
   ''' </summary>
   <System.Diagnostics.DebuggerStepThrough()> _
   Public Class _740_129DataTable
      Inherits DataTableBase
      Implements System.Collections.IEnumerable

      ''' <summary>
      ''' Both constructors assign the same five base-class settings, so tables from either path
      ''' carry identical values; keep the two lists in step when one changes.
      ''' </summary>
      Friend Sub New()
         MyBase.New("740_129")
         Call Me.InitClass()
         Me.NomeDatabase = "BNSTUDIO-2025"
         Me.YearForDbUnico = "2025"
         Me.Schema = ""
         Me.OrdineAggiornamento = 0
         Me.ProgramNs = "daltadex"
      End Sub

      ''' <summary>
      ''' Takes only the name from the given table; columns arrive later through the DataSet Merge
      ''' and are bound by InitVars.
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
      ''' Looks each column up by name; a name absent from the table leaves its field Nothing, and
      ''' any row property using it then fails.
      ''' </summary>
      Friend Sub InitVars()
         Me.dcFLAG = MyBase.Columns("FLAG")
         Me.dcDatVar = MyBase.Columns("DatVar")
         Me.dcOraVar = MyBase.Columns("OraVar")
         Me.dcFlagEdit = MyBase.Columns("FlagEdit")
         Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
         Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
         Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
         Me.dcTR_PluRic = MyBase.Columns("TR_PluRic")
         Me.dcTR_PluSos = MyBase.Columns("TR_PluSos")
         Me.dcTR_Tassazione = MyBase.Columns("TR_Tassazione")
         Me.dcTR_CodFis = MyBase.Columns("TR_CodFis")
         Me.dcProvenienza = MyBase.Columns("Provenienza")
         Me.dcStato = MyBase.Columns("Stato")
         Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
         Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
         Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
      End Sub

      ''' <summary>
      ''' String columns get a MaxLength, and DataColumn rejects longer values; for example a
      ''' TR_CodFis of 12 characters is refused because its limit is 11.
      ''' </summary>
      Private Sub InitClass()
         Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcFLAG.MaxLength = 1
         MyBase.Columns.Add(Me.dcFLAG)
         Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcDatVar.MaxLength = 6
         MyBase.Columns.Add(Me.dcDatVar)
         Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcOraVar.MaxLength = 4
         MyBase.Columns.Add(Me.dcOraVar)
         Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcFlagEdit.MaxLength = 1
         MyBase.Columns.Add(Me.dcFlagEdit)
         Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcChiavePadreDic.MaxLength = 4
         ' The three Chiave columns carry a "PK" extended property; Sys_NumArc and Sys_Identity
         ' belong to the key below but have no such tag.
         Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
         MyBase.Columns.Add(Me.dcChiavePadreDic)
         Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcChiavePadreCustom.MaxLength = 3
         Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
         MyBase.Columns.Add(Me.dcChiavePadreCustom)
         Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcChiaveCustom.MaxLength = 3
         Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
         MyBase.Columns.Add(Me.dcChiaveCustom)
         Me.dcTR_PluRic = New DataColumn("TR_PluRic", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
         MyBase.Columns.Add(Me.dcTR_PluRic)
         Me.dcTR_PluSos = New DataColumn("TR_PluSos", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
         MyBase.Columns.Add(Me.dcTR_PluSos)
         Me.dcTR_Tassazione = New DataColumn("TR_Tassazione", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
         MyBase.Columns.Add(Me.dcTR_Tassazione)
         Me.dcTR_CodFis = New DataColumn("TR_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcTR_CodFis.MaxLength = 11
         MyBase.Columns.Add(Me.dcTR_CodFis)
         Me.dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
         MyBase.Columns.Add(Me.dcProvenienza)
         Me.dcStato = New DataColumn("Stato", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
         MyBase.Columns.Add(Me.dcStato)
         Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcSys_NumArc.MaxLength = 3
         MyBase.Columns.Add(Me.dcSys_NumArc)
         Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
         ' Auto-increment with seed 1 and step 1 gives the first new row 1, the next 2, and so on,
         ' so new rows get distinct Sys_Identity values without the caller setting them.
         Me.dcSys_Identity.AllowDBNull = False
         Me.dcSys_Identity.AutoIncrement = True
         Me.dcSys_Identity.AutoIncrementSeed = 1
         Me.dcSys_Identity.AutoIncrementStep = 1
         MyBase.Columns.Add(Me.dcSys_Identity)
         Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
         ' No default or auto-increment here, so a row added without Sys_NumDic set is refused as
         ' null.
         Me.dcSys_NumDic.AllowDBNull = False
         MyBase.Columns.Add(Me.dcSys_NumDic)
         ' Declares five slots, indexes 0 to 4; their order fixes the value order FindByKey must
         ' pass to Rows.Find.
         Dim pk(4) As DataColumn
         pk(0) = Me.dcChiavePadreDic
         pk(1) = Me.dcChiavePadreCustom
         pk(2) = Me.dcChiaveCustom
         pk(3) = Me.dcSys_NumArc
         pk(4) = Me.dcSys_Identity
         ' The third argument True makes this constraint the table's primary key, so duplicate
         ' five-part keys are refused while constraints are enforced.
         MyBase.Constraints.Add(New UniqueConstraint("Uqc740_129", pk, True))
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

      Public ReadOnly Property TR_PluRicColumn() As DataColumn
         Get
            Return Me.dcTR_PluRic
         End Get
      End Property

      Public ReadOnly Property TR_PluSosColumn() As DataColumn
         Get
            Return Me.dcTR_PluSos
         End Get
      End Property

      Public ReadOnly Property TR_TassazioneColumn() As DataColumn
         Get
            Return Me.dcTR_Tassazione
         End Get
      End Property

      Public ReadOnly Property TR_CodFisColumn() As DataColumn
         Get
            Return Me.dcTR_CodFis
         End Get
      End Property

      Public ReadOnly Property ProvenienzaColumn() As DataColumn
         Get
            Return Me.dcProvenienza
         End Get
      End Property

      Public ReadOnly Property StatoColumn() As DataColumn
         Get
            Return Me.dcStato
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
      ''' Counts all rows in the collection, including ones marked deleted but not yet accepted.
      ''' </summary>
      Public ReadOnly Property Count() As Integer
         Get
            Return Me.Rows.Count
         End Get
      End Property

      ''' <summary>
      ''' Out-of-range indexes throw from the Rows collection rather than returning Nothing.
      ''' </summary>
      Public ReadOnly Property Item(ByVal index As Integer) As _740_129Row
         Get
            Return CType(Me.Rows(index), _740_129Row)
         End Get
      End Property

      ''' <summary>
      ''' MyBase.Clone copies the schema; InitVars then binds this clone's column fields to its own
      ''' columns by name.
      ''' </summary>
      Public Overrides Function Clone() As System.Data.DataTable
         Dim cln As _740_129DataTable = CType(MyBase.Clone, _740_129DataTable)
         cln.InitVars()
         Return cln
      End Function

      ''' <summary>
      ''' Returns a detached row with the table's schema and defaults, Sys_Identity already
      ''' assigned; it joins the table only through Add_740_129Row.
      ''' </summary>
      Public Function New_740_129Row() As _740_129Row
         Return CType(Me.NewRow, _740_129Row)
      End Function

      Public Sub Remove_740_129Row(ByVal row As _740_129Row)
         Me.Rows.Remove(row)
      End Sub

      Public Sub Add_740_129Row(ByVal row As _740_129Row)
         Me.Rows.Add(row)
      End Sub

      Public Function GetEnumerator() As _
             System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
         Return Me.Rows.GetEnumerator
      End Function

      ''' <summary>
      ''' Lets NewRow and the table's internal row creation produce typed rows, so the CType casts
      ''' in New_740_129Row and Item succeed.
      ''' </summary>
      Protected Overrides Function _
         NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
         Return New _740_129Row(builder)
      End Function

      Protected Overrides Function GetRowType() As System.Type
         Return GetType(_740_129Row)
      End Function

      ''' <summary>
      ''' Rows.Find matches on the primary key set in InitClass, in the same order: e.g.
      ''' FindByKey("A", "B", "C", "001", 7) returns the row with exactly those five values, or
      ''' Nothing when none has them.
      ''' </summary>
      Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Int32) As _740_129Row
         Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_129Row)
      End Function

      ''' <summary>
      ''' Cached column references set by InitClass or InitVars and read by every row property.
      ''' </summary>
      Private dcFLAG As DataColumn
      Private dcDatVar As DataColumn
      Private dcOraVar As DataColumn
      Private dcFlagEdit As DataColumn
      Private dcChiavePadreDic As DataColumn
      Private dcChiavePadreCustom As DataColumn
      Private dcChiaveCustom As DataColumn
      Private dcTR_PluRic As DataColumn
      Private dcTR_PluSos As DataColumn
      Private dcTR_Tassazione As DataColumn
      Private dcTR_CodFis As DataColumn
      Private dcProvenienza As DataColumn
      Private dcStato As DataColumn
      Private dcSys_NumArc As DataColumn
      Private dcSys_Identity As DataColumn
      Private dcSys_NumDic As DataColumn
   End Class

   ''' <summary>
   ''' Typed row for "740_129": each property looks its column up through the owning table and
   ''' delegates reading and writing to base-class helpers, passing the column name.
   ''' </summary>
   <System.Diagnostics.DebuggerStepThrough()> _
   Public Class _740_129Row
      Inherits DataRowBase

      ''' <summary>
      ''' The builder supplies the owning table, so the cached reference is valid only for rows
      ''' created by a _740_129DataTable.
      ''' </summary>
      Friend Sub New(ByVal rb As DataRowBuilder)
         MyBase.New(rb)
         Me.dt740_129 = CType(Me.Table, _740_129DataTable)
      End Sub

      ''' <summary>
      ''' Reads and writes go through GetFieldString and SetField rather than the indexer directly;
      ''' any conversion or null handling is theirs.
      ''' </summary>
      Public Property FLAG() As String
         Get
            Return GetFieldString(Me(Me.dt740_129.FLAGColumn), Me.dt740_129.FLAGColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(Me.dt740_129.FLAGColumn), Value, Me.dt740_129.FLAGColumn.ColumnName)
         End Set
      End Property

      Public Property DatVar() As String
         Get
            Return GetFieldString(Me(Me.dt740_129.DatVarColumn), Me.dt740_129.DatVarColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(Me.dt740_129.DatVarColumn), Value, Me.dt740_129.DatVarColumn.ColumnName)
         End Set
      End Property

      Public Property OraVar() As String
         Get
            Return GetFieldString(Me(Me.dt740_129.OraVarColumn), Me.dt740_129.OraVarColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(Me.dt740_129.OraVarColumn), Value, Me.dt740_129.OraVarColumn.ColumnName)
         End Set
      End Property

      Public Property FlagEdit() As String
         Get
            Return GetFieldString(Me(Me.dt740_129.FlagEditColumn), Me.dt740_129.FlagEditColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(Me.dt740_129.FlagEditColumn), Value, Me.dt740_129.FlagEditColumn.ColumnName)
         End Set
      End Property

      Public Property ChiavePadreDic() As String
         Get
            Return GetFieldString(Me(Me.dt740_129.ChiavePadreDicColumn), Me.dt740_129.ChiavePadreDicColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(Me.dt740_129.ChiavePadreDicColumn), Value, Me.dt740_129.ChiavePadreDicColumn.ColumnName)
         End Set
      End Property

      Public Property ChiavePadreCustom() As String
         Get
            Return GetFieldString(Me(Me.dt740_129.ChiavePadreCustomColumn), Me.dt740_129.ChiavePadreCustomColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(Me.dt740_129.ChiavePadreCustomColumn), Value, Me.dt740_129.ChiavePadreCustomColumn.ColumnName)
         End Set
      End Property

      Public Property ChiaveCustom() As String
         Get
            Return GetFieldString(Me(Me.dt740_129.ChiaveCustomColumn), Me.dt740_129.ChiaveCustomColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(Me.dt740_129.ChiaveCustomColumn), Value, Me.dt740_129.ChiaveCustomColumn.ColumnName)
         End Set
      End Property

      ''' <summary>
      ''' The parameterless form passes False for the third GetFieldint64 argument; the indexed
      ''' overload below lets the caller pass that flag instead.
      ''' </summary>
      Public Property TR_PluRic() As Int64
         Get
            Return GetFieldint64(Me(Me.dt740_129.TR_PluRicColumn), Me.dt740_129.TR_PluRicColumn.ColumnName, False)
         End Get
         Set(ByVal Value As Int64)
            SetField(Me(Me.dt740_129.TR_PluRicColumn), Value, Me.dt740_129.TR_PluRicColumn.ColumnName)
         End Set
      End Property

      ''' <summary>
      ''' Read-only companion of TR_PluRic that hands bolNegative straight to GetFieldint64.
      ''' </summary>
      Public ReadOnly Property TR_PluRic(ByVal bolNegative As Boolean) As Int64
         Get
            Return GetFieldint64(Me(Me.dt740_129.TR_PluRicColumn), Me.dt740_129.TR_PluRicColumn.ColumnName, bolNegative)
         End Get
      End Property

      Public Property TR_PluSos() As Int64
         Get
            Return GetFieldint64(Me(Me.dt740_129.TR_PluSosColumn), Me.dt740_129.TR_PluSosColumn.ColumnName, False)
         End Get
         Set(ByVal Value As Int64)
            SetField(Me(Me.dt740_129.TR_PluSosColumn), Value, Me.dt740_129.TR_PluSosColumn.ColumnName)
         End Set
      End Property

      ''' <summary>
      ''' Read-only companion of TR_PluSos that passes bolNegative to GetFieldint64.
      ''' </summary>
      Public ReadOnly Property TR_PluSos(ByVal bolNegative As Boolean) As Int64
         Get
            Return GetFieldint64(Me(Me.dt740_129.TR_PluSosColumn), Me.dt740_129.TR_PluSosColumn.ColumnName, bolNegative)
         End Get
      End Property

      Public Property TR_Tassazione() As Int16
         Get
            Return GetFieldInt16(Me(Me.dt740_129.TR_TassazioneColumn), Me.dt740_129.TR_TassazioneColumn.ColumnName)
         End Get
         Set(ByVal Value As Int16)
            ' Checks that the value's text appears in "0|1|2": e.g. 1 gives "1", which appears, so
            ' it is stored, while 12 gives "12", which does not, so a message box is shown and the
            ' field stays unchanged.
            If "0|1|2".Contains(Value.ToString()) = False Then
               MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TR_Tassazione della tabella 740_129", Value.ToString()))
            else
               SetField(Me(Me.dt740_129.TR_TassazioneColumn), Value, Me.dt740_129.TR_TassazioneColumn.ColumnName)
            End If
         End Set
      End Property

      Public Property TR_CodFis() As String
         Get
            Return GetFieldString(Me(Me.dt740_129.TR_CodFisColumn), Me.dt740_129.TR_CodFisColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(Me.dt740_129.TR_CodFisColumn), Value, Me.dt740_129.TR_CodFisColumn.ColumnName)
         End Set
      End Property

      Public Property Provenienza() As Int16
         Get
            Return GetFieldInt16(Me(Me.dt740_129.ProvenienzaColumn), Me.dt740_129.ProvenienzaColumn.ColumnName)
         End Get
         Set(ByVal Value As Int16)
            ' Same admitted-value check as TR_Tassazione: only 0, 1 or 2 reach SetField, and any
            ' other value shows a message and leaves Provenienza as it was.
            If "0|1|2".Contains(Value.ToString()) = False Then
               MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Provenienza della tabella 740_129", Value.ToString()))
            else
               SetField(Me(Me.dt740_129.ProvenienzaColumn), Value, Me.dt740_129.ProvenienzaColumn.ColumnName)
            End If
         End Set
      End Property

      ''' <summary>
      ''' Unlike TR_Tassazione and Provenienza, any Int16 is stored here without a range check.
      ''' </summary>
      Public Property Stato() As Int16
         Get
            Return GetFieldInt16(Me(Me.dt740_129.StatoColumn), Me.dt740_129.StatoColumn.ColumnName)
         End Get
         Set(ByVal Value As Int16)
            SetField(Me(Me.dt740_129.StatoColumn), Value, Me.dt740_129.StatoColumn.ColumnName)
         End Set
      End Property

      Public Property Sys_NumArc() As String
         Get
            Return GetFieldString(Me(Me.dt740_129.Sys_NumArcColumn), Me.dt740_129.Sys_NumArcColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(Me.dt740_129.Sys_NumArcColumn), Value, Me.dt740_129.Sys_NumArcColumn.ColumnName)
         End Set
      End Property

      ''' <summary>
      ''' Writing overrides the auto-increment value; since the column is in the primary key, a
      ''' value already used with the same other four key parts is refused.
      ''' </summary>
      Public Property Sys_Identity() As Int32
         Get
            Return GetFieldint32(Me(Me.dt740_129.Sys_IdentityColumn), Me.dt740_129.Sys_IdentityColumn.ColumnName)
         End Get
         Set(ByVal Value As Int32)
            SetField(Me(Me.dt740_129.Sys_IdentityColumn), Value, Me.dt740_129.Sys_IdentityColumn.ColumnName)
         End Set
      End Property

      Public Property Sys_NumDic() As Int32
         Get
            Return GetFieldint32(Me(Me.dt740_129.Sys_NumDicColumn), Me.dt740_129.Sys_NumDicColumn.ColumnName)
         End Get
         Set(ByVal Value As Int32)
            SetField(Me(Me.dt740_129.Sys_NumDicColumn), Value, Me.dt740_129.Sys_NumDicColumn.ColumnName)
         End Set
      End Property

      ''' <summary>
      ''' Set once in the constructor and used by every property to reach the columns.
      ''' </summary>
      Private dt740_129 As _740_129DataTable
   End Class

   ''' <summary>
   ''' Returns the field bound by InitClass or InitVars, which is Nothing if a deserialized schema
   ''' had no "740_129" table.
   ''' </summary>
   Public ReadOnly Property _740_129() As _740_129DataTable
      Get
         Return Me.dt740_129
      End Get
   End Property

   ''' <summary>
   ''' MyBase.Clone copies the schema into a new ds740_129; InitVars then points its table field and
   ''' that table's column fields at the clone's own objects.
   ''' </summary>
   Public Overrides Function Clone() As System.Data.DataSet
      Dim cln As ds740_129 = CType(MyBase.Clone, ds740_129)
      cln.InitVars()
      Return cln
   End Function

   ''' <summary>
   ''' Shared by InitClass, InitVars and the _740_129 property; all typed access to the table goes
   ''' through it.
   ''' </summary>
   Private dt740_129 As _740_129DataTable
End Class
