' Defines a typed ADO.NET DataSet that holds one table of nineteen columns, a typed table class
' that builds that table's schema, and a typed row class that exposes each column as a property. A
' new instance builds the table in InitClass. A deserialized instance rebuilds the table from an
' XML schema string, merges that schema in and then binds the cached column fields through
' InitVars; Clone also calls InitVars. The table keeps its DataColumn objects in fields, and the
' row properties read those fields through their owning table, so the fields must be bound before
' any row accessor runs. Two row setters accept only a fixed set of single digits; any other value
' shows a message box and leaves the field as it was.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization
Imports System.Xml

''' <summary>
''' Every path that builds this DataSet ends in InitClass or InitVars, so that dt740_664 refers to
''' the table instance actually held in Tables.
''' </summary>
<Serializable()> <System.Diagnostics.DebuggerStepThrough()> Public Class ds740_664
    Inherits DataSetBase
 
  ''' <summary>
  ''' Cached typed reference to the table named "740_664"; it is Nothing when a deserialized schema
  ''' had no such table.
  ''' </summary>
  Private dt740_664 As _740_664DataTable

  ''' <summary>
  ''' InitClass runs after the base constructor, so the table and its columns exist before any
  ''' caller can reach the _740_664 property.
  ''' </summary>
  Public Sub New()
    MyBase.New()
    InitClass()
  End Sub

  ''' <summary>
  ''' Rebuilds the schema from the "XmlSchema" string stored in the serialization info, then loads
  ''' the row data through GetSerializationData at the end.
  ''' </summary>
  Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
    Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
 Dim ds As DataSet
    ' When no schema string was stored, the table is built from scratch exactly as the
    ' parameterless constructor builds it.
    If Not (strSchema Is Nothing) Then
      ds = New DataSet
      ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))

      ' The typed table is added only if the stored schema contains a table with this exact name,
      ' so that the Merge below fills the typed class and not a plain DataTable.
      If (Not (ds.Tables("740_664")) Is Nothing) Then
        ' This constructor copies only the table name, so the typed table starts with no columns;
        ' the Merge on the next step adds them from the schema.
        Tables.Add(New _740_664DataTable(ds.Tables("740_664")))
      End If

      DataSetName = ds.DataSetName
      EnforceConstraints = ds.EnforceConstraints

      ' MissingSchemaAction.Add copies the columns and constraints missing from the empty typed
      ' table; passing False for preserveChanges lets the incoming schema win.
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      ' Must follow the Merge, because the column fields can only be bound once the merged columns
      ' exist.
      InitVars()
    Else
      InitClass()
    End If
    ' Runs after the schema is in place, so that the row data stored in the serialization info has
    ' columns to load into.
    GetSerializationData(info, context)
  End Sub

  ''' <summary>
  ''' Rebinds dt740_664 to the table in Tables by name, then lets the table rebind its own column
  ''' fields; if the table is absent, the field stays Nothing and the table step is skipped.
  ''' </summary>
  Friend Sub InitVars()
    dt740_664 = CType(Tables("740_664"), _740_664DataTable)

    If (Not (dt740_664) Is Nothing) Then
      dt740_664.InitVars()
    End If
  End Sub

  ''' <summary>
  ''' With EnforceConstraints set to True, the unique constraint built in the table's InitClass is
  ''' checked on every row add or key change.
  ''' </summary>
  Private Sub InitClass()
    DataSetName = "ds740_664"
 EnforceConstraints = True

 dt740_664 = New _740_664DataTable()
 Tables.Add(dt740_664)

  End Sub

  ''' <summary>
  ''' Returning False keeps the Tables collection from being persisted as a property; the table is
  ''' always rebuilt by InitClass or from the stored schema.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Matches on the exact runtime type, so a subclass of the requested type does not match; returns
  ''' Nothing when no table in Tables has that type.
  ''' </summary>
  Public Overloads Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
    For Each thisTable As System.Data.DataTable In Tables
      If thisTable.GetType() Is objtype Then
        Return (thisTable)
      End If
    Next
    Return (Nothing)
  End Function

  ''' <summary>
  ''' Returns the cached field, not a lookup, so it is only correct after InitClass or InitVars has
  ''' run.
  ''' </summary>
  Public ReadOnly Property _740_664() As _740_664DataTable
    Get
      Return (dt740_664)
    End Get
  End Property

  ''' <summary>
  ''' The base Clone copies the schema into a new instance of this class; InitVars then points that
  ''' instance's cached field and column fields at its own table.
  ''' </summary>
  Public Overrides Function Clone() As DataSet
    Dim cln As ds740_664 = CType(MyBase.Clone, ds740_664)
    cln.InitVars()

    Return (cln)
  End Function

  ''' <summary>
  ''' Typed table: InitClass defines the columns and key, InitVars rebinds the column fields by
  ''' name, and the row factory overrides make every row an _740_664Row.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> Public Class _740_664DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable

    ''' <summary>
    ''' One cached column per schema column; the row properties read these fields, so each one must
    ''' refer to a column of this same table.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadreDic As DataColumn
    Private dcChiavePadreCustom As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcCalc_M As DataColumn
    Private dcM_TipoRedd As DataColumn
    Private dcM_Imponibile As DataColumn
    Private dcM_TipoTass As DataColumn
    Private dcM_Ali As DataColumn
    Private dcM_ImpDov As DataColumn
    Private dcM_Rit As DataColumn
    Private dcM_ImpVers As DataColumn
    Private dcM_ImpCred As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn

    ''' <summary>
    ''' Builds the full schema; the string passed to the base must equal the name that the DataSet
    ''' looks up in Tables. The base-class properties set below are fixed constants for this table.
    ''' </summary>
    Friend Sub New()
      MyBase.New("740_664")
      InitClass()
      NomeDatabase = "TELROTRO-2025"
      YearForDbUnico = "2025"
      Me.Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "daltadex"
    End Sub

    ''' <summary>
    ''' Takes only the name of the given table and builds no columns; the columns are expected to
    ''' arrive later by Merge, followed by InitVars.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)
      NomeDatabase = "TELROTRO-2025"
      YearForDbUnico = "2025"
      Me.Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "daltadex"
    End Sub

    ''' <summary>
    ''' Looks up each column by its exact name; a name missing from the current schema leaves its
    ''' field Nothing, so the names must stay identical to those in InitClass.
    ''' </summary>
    Friend Sub InitVars()
      dcFLAG = Columns("FLAG")
   dcDatVar = Columns("DatVar")
   dcOraVar = Columns("OraVar")
   dcFlagEdit = Columns("FlagEdit")
   dcChiavePadreDic = Columns("ChiavePadreDic")
   dcChiavePadreCustom = Columns("ChiavePadreCustom")
   dcChiaveCustom = Columns("ChiaveCustom")
   dcCalc_M = Columns("Calc_M")
   dcM_TipoRedd = Columns("M_TipoRedd")
   dcM_Imponibile = Columns("M_Imponibile")
   dcM_TipoTass = Columns("M_TipoTass")
   dcM_Ali = Columns("M_Ali")
   dcM_ImpDov = Columns("M_ImpDov")
   dcM_Rit = Columns("M_Rit")
   dcM_ImpVers = Columns("M_ImpVers")
   dcM_ImpCred = Columns("M_ImpCred")
   dcSys_NumArc = Columns("Sys_NumArc")
   dcSys_Identity = Columns("Sys_Identity")
   dcSys_NumDic = Columns("Sys_NumDic")

    End Sub

    ''' <summary>
    ''' Creates the columns in a fixed order, which is also their ordinal order in Columns, and then
    ''' adds the unique key.
    ''' </summary>
    Private Sub InitClass()
      dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
      ' With MaxLength set, assigning a longer string to the column throws; for example, a
      ' two-character value here is rejected because the limit is 1.
      dcFLAG.MaxLength = 1
   Columns.Add(dcFLAG)
   dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
      dcDatVar.MaxLength = 6
   Columns.Add(dcDatVar)
   dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
      dcOraVar.MaxLength = 4
   Columns.Add(dcOraVar)
   dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
      dcFlagEdit.MaxLength = 1
   Columns.Add(dcFlagEdit)
   dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
      dcChiavePadreDic.MaxLength = 4
      ' Marks the column with a "PK" extended property; three columns carry this mark, while the
      ' constraint below spans five.
      dcChiavePadreDic.ExtendedProperties.Add("PK", True)
   Columns.Add(dcChiavePadreDic)
   dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
      dcChiavePadreCustom.MaxLength = 3
      dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
   Columns.Add(dcChiavePadreCustom)
   dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
      dcChiaveCustom.MaxLength = 3
      dcChiaveCustom.ExtendedProperties.Add("PK", True)
   Columns.Add(dcChiaveCustom)
   ' Whole-number columns are Int16 or Int64; the matching row properties use the same widths.
   dcCalc_M = New DataColumn("Calc_M", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
   Columns.Add(dcCalc_M)
   dcM_TipoRedd = New DataColumn("M_TipoRedd", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
   Columns.Add(dcM_TipoRedd)
   dcM_Imponibile = New DataColumn("M_Imponibile", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
   Columns.Add(dcM_Imponibile)
   dcM_TipoTass = New DataColumn("M_TipoTass", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
   Columns.Add(dcM_TipoTass)
   ' The only Decimal column; its row getters go through GetFieldDec rather than GetFieldlong.
   dcM_Ali = New DataColumn("M_Ali", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
   Columns.Add(dcM_Ali)
   dcM_ImpDov = New DataColumn("M_ImpDov", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
   Columns.Add(dcM_ImpDov)
   dcM_Rit = New DataColumn("M_Rit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
   Columns.Add(dcM_Rit)
   dcM_ImpVers = New DataColumn("M_ImpVers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
   Columns.Add(dcM_ImpVers)
   dcM_ImpCred = New DataColumn("M_ImpCred", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
   Columns.Add(dcM_ImpCred)
   dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
      dcSys_NumArc.MaxLength = 3
   Columns.Add(dcSys_NumArc)
   ' Auto-increment starts at 1 and steps by 1, so in a fresh table the first new row gets 1 and
   ' the second gets 2; the value is assigned when NewRow creates the row.
   dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_Identity.AllowDBNull = False
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
   Columns.Add(dcSys_Identity)
   ' Has no default and no auto-increment, so a row must have this value set before it is added,
   ' or the add fails on the null.
   dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_NumDic.AllowDBNull = False
   Columns.Add(dcSys_NumDic)

      ' The final True makes this the table's primary key. Its column order (ChiavePadreDic,
      ' ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity) is the order FindByKey must
      ' pass its values in.
      Constraints.Add(New UniqueConstraint("Uqc740_664", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
    End Sub

    ''' <summary>
    ''' Each column property returns the cached field, so it gives Nothing until InitClass or
    ''' InitVars has bound that field.
    ''' </summary>
    Public ReadOnly Property FLAGColumn() As DataColumn
      Get
        Return (dcFLAG)
      End Get
    End Property

    Public ReadOnly Property DatVarColumn() As DataColumn
      Get
        Return (dcDatVar)
      End Get
    End Property

    Public ReadOnly Property OraVarColumn() As DataColumn
      Get
        Return (dcOraVar)
      End Get
    End Property

    Public ReadOnly Property FlagEditColumn() As DataColumn
      Get
        Return (dcFlagEdit)
      End Get
    End Property

    Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
      Get
        Return (dcChiavePadreDic)
      End Get
    End Property

    Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
      Get
        Return (dcChiavePadreCustom)
      End Get
    End Property

    Public ReadOnly Property ChiaveCustomColumn() As DataColumn
      Get
        Return (dcChiaveCustom)
      End Get
    End Property

    Public ReadOnly Property Calc_MColumn() As DataColumn
      Get
        Return (dcCalc_M)
      End Get
    End Property

    Public ReadOnly Property M_TipoReddColumn() As DataColumn
      Get
        Return (dcM_TipoRedd)
      End Get
    End Property

    Public ReadOnly Property M_ImponibileColumn() As DataColumn
      Get
        Return (dcM_Imponibile)
      End Get
    End Property

    Public ReadOnly Property M_TipoTassColumn() As DataColumn
      Get
        Return (dcM_TipoTass)
      End Get
    End Property

    Public ReadOnly Property M_AliColumn() As DataColumn
      Get
        Return (dcM_Ali)
      End Get
    End Property

    Public ReadOnly Property M_ImpDovColumn() As DataColumn
      Get
        Return (dcM_ImpDov)
      End Get
    End Property

    Public ReadOnly Property M_RitColumn() As DataColumn
      Get
        Return (dcM_Rit)
      End Get
    End Property

    Public ReadOnly Property M_ImpVersColumn() As DataColumn
      Get
        Return (dcM_ImpVers)
      End Get
    End Property

    Public ReadOnly Property M_ImpCredColumn() As DataColumn
      Get
        Return (dcM_ImpCred)
      End Get
    End Property

    Public ReadOnly Property Sys_NumArcColumn() As DataColumn
      Get
        Return (dcSys_NumArc)
      End Get
    End Property

    Public ReadOnly Property Sys_IdentityColumn() As DataColumn
      Get
        Return (dcSys_Identity)
      End Get
    End Property

    Public ReadOnly Property Sys_NumDicColumn() As DataColumn
      Get
        Return (dcSys_NumDic)
      End Get
    End Property

    ''' <summary>
    ''' Counts every row in the collection, whatever its row state.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return (Rows.Count)
      End Get
    End Property

    ''' <summary>
    ''' Casts the row at that position to the typed row; an index outside 0 to Count-1 throws from
    ''' the Rows collection.
    ''' </summary>
    Public Default ReadOnly Property Item(ByVal index As Integer) As _740_664Row
      Get
        Return (Rows(index))
      End Get
    End Property

    ''' <summary>
    ''' The base Clone copies only the schema, with no rows; InitVars then binds the clone's column
    ''' fields to its own columns.
    ''' </summary>
    Public Overrides Function Clone() As DataTable
      Dim cln As _740_664DataTable = CType(MyBase.Clone, _740_664DataTable)
      cln.InitVars()
      Return (cln)
    End Function

    ''' <summary>
    ''' The returned row is detached and belongs to this table's schema; it joins the table only
    ''' through Add_740_664Row.
    ''' </summary>
    Public Function New_740_664Row() As _740_664Row
      Return (CType(NewRow, _740_664Row))
    End Function

    ''' <summary>
    ''' Rows.Remove takes the row out of the collection at once, so it does not remain in the table
    ''' as a Deleted row.
    ''' </summary>
    Public Sub Remove_740_664Row(ByVal row As _740_664Row)
      Rows.Remove(row)
    End Sub

    ''' <summary>
    ''' The add checks MaxLength, the non-null columns and the five-column unique key, and throws if
    ''' any of them fails.
    ''' </summary>
    Public Sub Add_740_664Row(ByVal row As _740_664Row)
      Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Yields the rows in collection order, typed as plain objects, which lets callers loop over
    ''' the table directly.
    ''' </summary>
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return Rows.GetEnumerator
    End Function

    ''' <summary>
    ''' The table creates every row through this factory, both from NewRow and while loading, so
    ''' every row in this table is an _740_664Row.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return (New _740_664Row(builder))
    End Function

    ''' <summary>
    ''' Tells the base table the row type, so arrays of rows that it builds, such as the result of
    ''' Select, are typed as _740_664Row.
    ''' </summary>
    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_740_664Row)
    End Function

    ''' <summary>
    ''' Rows.Find searches the primary key in its column order; it returns Nothing when no row
    ''' matches all five values.
    ''' </summary>
    Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_664Row
      Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_664Row)
    End Function


  End Class

  ''' <summary>
  ''' Typed row whose properties read and write values through the column fields of its owning
  ''' table.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> Public Class _740_664Row
    Inherits DataRowBase

    ''' <summary>
    ''' Owning table, cast once when the row is built so that every accessor can reach the cached
    ''' columns.
    ''' </summary>
    Private dt740_664 As _740_664DataTable

    ''' <summary>
    ''' Table is already set by the row builder at this point, so the cast yields the table that
    ''' created this row.
    ''' </summary>
    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      dt740_664 = CType(Table, _740_664DataTable)
    End Sub

    ''' <summary>
    ''' Each getter indexes the row by the cached column and passes the column name to the base
    ''' reader; each setter hands the value and the name to SetField.
    ''' </summary>
    Public Property FLAG() As String
      Get
        Return (GetFieldString(Me(dt740_664.FLAGColumn), dt740_664.FLAGColumn.ColumnName))
      End Get
      Set(value As String)
        SetField(Me(dt740_664.FLAGColumn), value, dt740_664.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property DatVar() As String
      Get
        Return (GetFieldString(Me(dt740_664.DatVarColumn), dt740_664.DatVarColumn.ColumnName))
      End Get
      Set(value As String)
        SetField(Me(dt740_664.DatVarColumn), value, dt740_664.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Return (GetFieldString(Me(dt740_664.OraVarColumn), dt740_664.OraVarColumn.ColumnName))
      End Get
      Set(value As String)
        SetField(Me(dt740_664.OraVarColumn), value, dt740_664.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Return (GetFieldString(Me(dt740_664.FlagEditColumn), dt740_664.FlagEditColumn.ColumnName))
      End Get
      Set(value As String)
        SetField(Me(dt740_664.FlagEditColumn), value, dt740_664.FlagEditColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreDic() As String
      Get
        Return (GetFieldString(Me(dt740_664.ChiavePadreDicColumn), dt740_664.ChiavePadreDicColumn.ColumnName))
      End Get
      Set(value As String)
        SetField(Me(dt740_664.ChiavePadreDicColumn), value, dt740_664.ChiavePadreDicColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreCustom() As String
      Get
        Return (GetFieldString(Me(dt740_664.ChiavePadreCustomColumn), dt740_664.ChiavePadreCustomColumn.ColumnName))
      End Get
      Set(value As String)
        SetField(Me(dt740_664.ChiavePadreCustomColumn), value, dt740_664.ChiavePadreCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Return (GetFieldString(Me(dt740_664.ChiaveCustomColumn), dt740_664.ChiaveCustomColumn.ColumnName))
      End Get
      Set(value As String)
        SetField(Me(dt740_664.ChiaveCustomColumn), value, dt740_664.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    Public Property Calc_M() As Int16
      Get
        Return (GetFieldShort(Me(dt740_664.Calc_MColumn), dt740_664.Calc_MColumn.ColumnName))
      End Get
      Set(value As Int16)
        SetField(Me(dt740_664.Calc_MColumn), value, dt740_664.Calc_MColumn.ColumnName)
      End Set
    End Property

    Public Property M_TipoRedd() As Int16
      Get
        Return (GetFieldShort(Me(dt740_664.M_TipoReddColumn), dt740_664.M_TipoReddColumn.ColumnName))
      End Get
      Set(value As Int16)
        ' A substring test on the decimal text, which in practice accepts only single digits 0 to
        ' 7; for example, 12 gives "12", which is not a substring of the list, and -1 gives "-1",
        ' which is not one either.
        If Not ("0|1|2|3|4|5|6|7".Contains(value.ToString())) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M_TipoRedd della tabella 740_664", value.ToString()))
          ' Leaves the stored value unchanged after the message, so callers get no exception and
          ' must not assume the assignment took effect.
          Exit Property
        End If
        SetField(Me(dt740_664.M_TipoReddColumn), value, dt740_664.M_TipoReddColumn.ColumnName)
      End Set
    End Property

    Public Property M_Imponibile() As Int64
      Get
        Return (GetFieldlong(Me(dt740_664.M_ImponibileColumn), dt740_664.M_ImponibileColumn.ColumnName, False))
      End Get
      Set(value As Int64)
        SetField(Me(dt740_664.M_ImponibileColumn), value, dt740_664.M_ImponibileColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Read-only overload that forwards the bolNegative flag to GetFieldlong; the parameterless
    ''' getter always passes False.
    ''' </summary>
    Public ReadOnly Property M_Imponibile(ByVal bolNegative As Boolean) As Int64
      Get
        Return (GetFieldlong(Me(dt740_664.M_ImponibileColumn), dt740_664.M_ImponibileColumn.ColumnName, bolNegative))
      End Get
    End Property

    Public Property M_TipoTass() As Int16
      Get
        Return (GetFieldShort(Me(dt740_664.M_TipoTassColumn), dt740_664.M_TipoTassColumn.ColumnName))
      End Get
      Set(value As Int16)
        ' Same substring test as M_TipoRedd with a shorter list, so only the single digits 0 to 3
        ' are accepted.
        If Not ("0|1|2|3".Contains(value.ToString())) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M_TipoTass della tabella 740_664", value.ToString()))
          Exit Property
        End If
        SetField(Me(dt740_664.M_TipoTassColumn), value, dt740_664.M_TipoTassColumn.ColumnName)
      End Set
    End Property

    Public Property M_Ali() As Decimal
      Get
        Return (GetFieldDec(Me(dt740_664.M_AliColumn), dt740_664.M_AliColumn.ColumnName, False))
      End Get
      Set(value As Decimal)
        SetField(Me(dt740_664.M_AliColumn), value, dt740_664.M_AliColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Decimal counterpart of the bolNegative overloads, forwarding the flag to GetFieldDec.
    ''' </summary>
    Public ReadOnly Property M_Ali(ByVal bolNegative As Boolean) As Decimal
      Get
        Return (GetFieldDec(Me(dt740_664.M_AliColumn), dt740_664.M_AliColumn.ColumnName, bolNegative))
      End Get
    End Property

    Public Property M_ImpDov() As Int64
      Get
        Return (GetFieldlong(Me(dt740_664.M_ImpDovColumn), dt740_664.M_ImpDovColumn.ColumnName, False))
      End Get
      Set(value As Int64)
        SetField(Me(dt740_664.M_ImpDovColumn), value, dt740_664.M_ImpDovColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property M_ImpDov(ByVal bolNegative As Boolean) As Int64
      Get
        Return (GetFieldlong(Me(dt740_664.M_ImpDovColumn), dt740_664.M_ImpDovColumn.ColumnName, bolNegative))
      End Get
    End Property

    Public Property M_Rit() As Int64
      Get
        Return (GetFieldlong(Me(dt740_664.M_RitColumn), dt740_664.M_RitColumn.ColumnName, False))
      End Get
      Set(value As Int64)
        SetField(Me(dt740_664.M_RitColumn), value, dt740_664.M_RitColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property M_Rit(ByVal bolNegative As Boolean) As Int64
      Get
        Return (GetFieldlong(Me(dt740_664.M_RitColumn), dt740_664.M_RitColumn.ColumnName, bolNegative))
      End Get
    End Property

    Public Property M_ImpVers() As Int64
      Get
        Return (GetFieldlong(Me(dt740_664.M_ImpVersColumn), dt740_664.M_ImpVersColumn.ColumnName, False))
      End Get
      Set(value As Int64)
        SetField(Me(dt740_664.M_ImpVersColumn), value, dt740_664.M_ImpVersColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property M_ImpVers(ByVal bolNegative As Boolean) As Int64
      Get
        Return (GetFieldlong(Me(dt740_664.M_ImpVersColumn), dt740_664.M_ImpVersColumn.ColumnName, bolNegative))
      End Get
    End Property

    Public Property M_ImpCred() As Int64
      Get
        Return (GetFieldlong(Me(dt740_664.M_ImpCredColumn), dt740_664.M_ImpCredColumn.ColumnName, False))
      End Get
      Set(value As Int64)
        SetField(Me(dt740_664.M_ImpCredColumn), value, dt740_664.M_ImpCredColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property M_ImpCred(ByVal bolNegative As Boolean) As Int64
      Get
        Return (GetFieldlong(Me(dt740_664.M_ImpCredColumn), dt740_664.M_ImpCredColumn.ColumnName, bolNegative))
      End Get
    End Property

    Public Property Sys_NumArc() As String
      Get
        Return (GetFieldString(Me(dt740_664.Sys_NumArcColumn), dt740_664.Sys_NumArcColumn.ColumnName))
      End Get
      Set(value As String)
        SetField(Me(dt740_664.Sys_NumArcColumn), value, dt740_664.Sys_NumArcColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Sys_Identity is part of the primary key, so setting a value that another row already has
    ''' with the same other four key values makes the write throw.
    ''' </summary>
    Public Property Sys_Identity() As Integer
      Get
        Return (GetFieldInt(Me(dt740_664.Sys_IdentityColumn), dt740_664.Sys_IdentityColumn.ColumnName))
      End Get
      Set(value As Integer)
        SetField(Me(dt740_664.Sys_IdentityColumn), value, dt740_664.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' This column does not allow nulls, so the value must be assigned before the row is added to
    ''' the table.
    ''' </summary>
    Public Property Sys_NumDic() As Integer
      Get
        Return (GetFieldInt(Me(dt740_664.Sys_NumDicColumn), dt740_664.Sys_NumDicColumn.ColumnName))
      End Get
      Set(value As Integer)
        SetField(Me(dt740_664.Sys_NumDicColumn), value, dt740_664.Sys_NumDicColumn.ColumnName)
      End Set
    End Property

 End Class


End Class
