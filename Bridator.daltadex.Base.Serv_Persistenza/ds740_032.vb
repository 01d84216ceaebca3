Option Strict Off
Option Explicit On

Imports System.Data.SqlClient
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Collections.Generic


''' <summary>
''' The dataset owns a single typed table, reachable through the _740_032 property and through
''' GetTabellaByType.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> Public Class ds740_032
  Inherits DataSetBase

#Region " Auto Generated "
#Region " Costruzione "
  ''' <summary>
  ''' Building a fresh instance goes through InitClass, so the table and all its columns exist as
  ''' soon as the constructor returns.
  ''' </summary>
  Public Sub New()
    MyBase.New()
    Me.InitClass()
  End Sub
  ''' <summary>
  ''' Rebuilds the dataset from a serialized "XmlSchema" string instead of from InitClass, then
  ''' gives info and context to the base class.
  ''' </summary>
  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
    MyBase.New()
    Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
    ' If no schema string was stored, the default layout from InitClass is used.
    If (Not (strSchema) Is Nothing) Then
      Dim ds As System.Data.DataSet = New System.Data.DataSet
      ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
      ' The typed table is added before Merge so that Merge fills it in place rather than adding
      ' an untyped table with the same name; the New(table) constructor copies only the name, so
      ' Merge supplies the columns.
      If (Not (ds.Tables("740_032")) Is Nothing) Then
        Me.Tables.Add(New _740_032DataTable(ds.Tables("740_032")))
      End If
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      ' MissingSchemaAction.Add lets Merge create on the typed table any columns and constraints
      ' found only in the schema.
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      ' InitVars has to run after Merge, because the column fields are looked up by name and would
      ' be Nothing before the columns exist.
      Me.InitVars()
    Else
      Me.InitClass()
    End If
    MyBase.GetSerializationData(info, context)
  End Sub
  ''' <summary>
  ''' Rebinds dt740_032 to the table named "740_032" in Tables, then lets that table rebind its own
  ''' column fields; if no such table exists, the field stays Nothing and the nested call is
  ''' skipped.
  ''' </summary>
  Friend Overloads Sub InitVars()
    Me.dt740_032 = CType(Me.Tables("740_032"), _740_032DataTable)
    If Not (Me.dt740_032 Is Nothing) Then
      Me.dt740_032.InitVars()
    End If
  End Sub
  ''' <summary>
  ''' Creates the one typed table, whose own constructor builds all of its columns, and turns on
  ''' constraint checking so the unique key is enforced on every Add.
  ''' </summary>
  Private Overloads Sub InitClass()
    Me.DataSetName = "ds740_032"
    Me.EnforceConstraints = True
    Me.dt740_032 = New _740_032DataTable
    Me.Tables.Add(Me.dt740_032)
  End Sub
  ''' <summary>
  ''' Returning False keeps the Tables collection from being written out as a property; the
  ''' serialization constructor rebuilds the tables from the XmlSchema entry instead.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function
  ''' <summary>
  ''' Compares each table's exact runtime type with objtype, so a subclass does not match; it
  ''' returns the first match, or Nothing when the dataset holds no table of that type.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
    For Each obj As System.Data.DataTable In Me.Tables
      If System.Object.Equals(obj.GetType, objtype) Then
        Return obj
      End If
    Next
    Return Nothing
  End Function
#End Region

#Region " Proprietà delle tabelle"
  Private dt740_032 As _740_032DataTable
  Public ReadOnly Property _740_032() As _740_032DataTable
    Get
      Return Me.dt740_032
    End Get
  End Property
#End Region

#Region " Overrides di DataSet "
  ''' <summary>
  ''' MyBase.Clone copies the structure into a new instance, and InitVars then points the copy's
  ''' dt740_032 at the copy's own table rather than leaving it unset.
  ''' </summary>
  Public Overrides Function Clone() As System.Data.DataSet
    Dim cln As ds740_032 = CType(MyBase.Clone, ds740_032)
    cln.InitVars()
    Return cln
  End Function
#End Region

#End Region

  ''' <summary>
  ''' A typed table of fifteen columns; the private dc* fields cache the DataColumn objects so that
  ''' rows can reach their columns without a name lookup.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> Public Class _740_032DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable

#Region " Auto Generated "
#Region " Costruzione "
    ''' <summary>
    ''' Used when building a new table: InitClass creates the columns, and the remaining lines set
    ''' fixed values on the DataTableBase properties.
    ''' </summary>
    Friend Sub New()
      MyBase.New("740_032")
      Me.InitClass()
      Me.NomeDatabase = "TELROTRO-2025"
      Me.YearForDbUnico = "2025"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "daltadex"
    End Sub
    ''' <summary>
    ''' Used during deserialization: only the source table's name is taken, so the columns arrive
    ''' later through Merge and InitVars must be called afterwards.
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
    ''' Looks up each column by name; a column missing from the table leaves its field as Nothing,
    ''' and the matching row property would then fail when used.
    ''' </summary>
    Friend Overloads Sub InitVars()
      Me.dcFLAG = MyBase.Columns("FLAG")
      Me.dcDatVar = MyBase.Columns("DatVar")
      Me.dcOraVar = MyBase.Columns("OraVar")
      Me.dcFlagEdit = MyBase.Columns("FlagEdit")
      Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
      Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
      Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
      Me.dcCalc_CR = MyBase.Columns("Calc_CR")
      Me.dcCR12Anno = MyBase.Columns("CR12Anno")
      Me.dcCR12Reint = MyBase.Columns("CR12Reint")
      Me.dcCR12Somma = MyBase.Columns("CR12Somma")
      Me.dcCR12Credito = MyBase.Columns("CR12Credito")
      Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
      Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
      Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
    End Sub
    ''' <summary>
    ''' Column order here sets the ordinal order of the table. String columns get a MaxLength, so a
    ''' longer value, for example two characters in FLAG, is rejected by DataColumn when it is
    ''' assigned.
    ''' </summary>
    Private Overloads Sub InitClass()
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
      ' The three Chiave* columns carry a "PK" extended property for code that reads it;
      ' Sys_NumArc and Sys_Identity are part of the primary key below but have no such tag.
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
      ' Calc_CR and CR12Reint are Int16, and the row setters accept only a few small values for
      ' them.
      Me.dcCalc_CR = New DataColumn("Calc_CR", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcCalc_CR)
      Me.dcCR12Anno = New DataColumn("CR12Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcCR12Anno.MaxLength = 4
      MyBase.Columns.Add(Me.dcCR12Anno)
      Me.dcCR12Reint = New DataColumn("CR12Reint", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcCR12Reint)
      Me.dcCR12Somma = New DataColumn("CR12Somma", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcCR12Somma)
      Me.dcCR12Credito = New DataColumn("CR12Credito", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.dcCR12Credito)
      Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcSys_NumArc.MaxLength = 3
      MyBase.Columns.Add(Me.dcSys_NumArc)
      ' Sys_Identity cannot be null and auto-increments from 1 in steps of 1 inside this table, so
      ' rows added one after another get 1, 2, 3 unless a value is set explicitly.
      Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      Me.dcSys_Identity.AllowDBNull = False
      Me.dcSys_Identity.AutoIncrement = True
      Me.dcSys_Identity.AutoIncrementSeed = 1
      Me.dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(Me.dcSys_Identity)
      ' Sys_NumDic cannot be null and has no default, so it must be set before the row is added,
      ' or Rows.Add throws.
      Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      Me.dcSys_NumDic.AllowDBNull = False
      MyBase.Columns.Add(Me.dcSys_NumDic)
      ' The True argument makes this unique constraint the primary key, in this column order;
      ' Rows.Find in FindByKey depends on that key and on that order.
      Me.Constraints.Add(New UniqueConstraint("Uqc740_032", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
    End Sub
#End Region

#Region "Dichiarazioni colonna e relativa proprieta"
    Private dcFLAG As DataColumn
    Public ReadOnly Property FLAGColumn() As DataColumn
      Get
        Return Me.dcFLAG
      End Get
    End Property
    Private dcDatVar As DataColumn
    Public ReadOnly Property DatVarColumn() As DataColumn
      Get
        Return Me.dcDatVar
      End Get
    End Property
    Private dcOraVar As DataColumn
    Public ReadOnly Property OraVarColumn() As DataColumn
      Get
        Return Me.dcOraVar
      End Get
    End Property
    Private dcFlagEdit As DataColumn
    Public ReadOnly Property FlagEditColumn() As DataColumn
      Get
        Return Me.dcFlagEdit
      End Get
    End Property
    Private dcChiavePadreDic As DataColumn
    Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
      Get
        Return Me.dcChiavePadreDic
      End Get
    End Property
    Private dcChiavePadreCustom As DataColumn
    Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
      Get
        Return Me.dcChiavePadreCustom
      End Get
    End Property
    Private dcChiaveCustom As DataColumn
    Public ReadOnly Property ChiaveCustomColumn() As DataColumn
      Get
        Return Me.dcChiaveCustom
      End Get
    End Property
    Private dcCalc_CR As DataColumn
    Public ReadOnly Property Calc_CRColumn() As DataColumn
      Get
        Return Me.dcCalc_CR
      End Get
    End Property
    Private dcCR12Anno As DataColumn
    Public ReadOnly Property CR12AnnoColumn() As DataColumn
      Get
        Return Me.dcCR12Anno
      End Get
    End Property
    Private dcCR12Reint As DataColumn
    Public ReadOnly Property CR12ReintColumn() As DataColumn
      Get
        Return Me.dcCR12Reint
      End Get
    End Property
    Private dcCR12Somma As DataColumn
    Public ReadOnly Property CR12SommaColumn() As DataColumn
      Get
        Return Me.dcCR12Somma
      End Get
    End Property
    Private dcCR12Credito As DataColumn
    Public ReadOnly Property CR12CreditoColumn() As DataColumn
      Get
        Return Me.dcCR12Credito
      End Get
    End Property
    Private dcSys_NumArc As DataColumn
    Public ReadOnly Property Sys_NumArcColumn() As DataColumn
      Get
        Return Me.dcSys_NumArc
      End Get
    End Property
    Private dcSys_Identity As DataColumn
    Public ReadOnly Property Sys_IdentityColumn() As DataColumn
      Get
        Return Me.dcSys_Identity
      End Get
    End Property
    Private dcSys_NumDic As DataColumn
    Public ReadOnly Property Sys_NumDicColumn() As DataColumn
      Get
        Return Me.dcSys_NumDic
      End Get
    End Property
#End Region

#Region "Proprieta tabella"
    ''' <summary>
    ''' The same as Rows.Count.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return MyBase.Rows.Count
      End Get
    End Property
    ''' <summary>
    ''' Casts the row at the given position; an index outside 0 to Count-1 makes the Rows collection
    ''' throw.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal index As Integer) As _740_032Row
      Get
        Return CType(Me.Rows(index), _740_032Row)
      End Get
    End Property
#End Region

#Region "Overrides di DataTable"
    ''' <summary>
    ''' The base Clone builds a new table of this type, and InitVars rebinds the copy's column
    ''' fields to the copy's own columns.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataTable
      Dim cln As _740_032DataTable = CType(MyBase.Clone, _740_032DataTable)
      cln.InitVars()
      Return cln
    End Function
#End Region

#Region "Metodi con scope uguale a Friend"
    ''' <summary>
    ''' The CType succeeds because NewRowFromBuilder makes NewRow produce _740_032Row instances; the
    ''' row is detached until Add_740_032Row is called.
    ''' </summary>
    Public Function New_740_032Row() As _740_032Row
      Return CType(Me.NewRow, _740_032Row)
    End Function
    ''' <summary>
    ''' Rows.Remove takes the row out of the collection at once instead of marking it as deleted.
    ''' </summary>
    Public Sub Remove_740_032Row(ByVal row As _740_032Row)
      Me.Rows.Remove(row)
    End Sub
    ''' <summary>
    ''' The add checks the primary key and the non-null columns, so a duplicate key or a missing
    ''' Sys_NumDic throws here.
    ''' </summary>
    Public Sub Add_740_032Row(ByVal row As _740_032Row)
      Me.Rows.Add(row)
    End Sub
    ''' <summary>
    ''' Lets For Each run directly over the table; rows come back as Object and must be cast to
    ''' _740_032Row.
    ''' </summary>
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return Me.Rows.GetEnumerator
    End Function
    ''' <summary>
    ''' The hook by which DataTable builds rows of the typed class, which keeps every cast to
    ''' _740_032Row in this file valid.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _740_032Row(builder)
    End Function
    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_740_032Row)
    End Function
#End Region

#Region "Funzione di Find per le chiavi"
    ''' <summary>
    ''' The five values must follow the primary-key order set in InitClass; the result is Nothing
    ''' when no row matches.
    ''' </summary>
    Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Int32) As _740_032Row
      Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_032Row)
    End Function
#End Region

#End Region

  End Class
  <System.Diagnostics.DebuggerStepThrough()> Public Class _740_032Row
    Inherits DataRowBase
#Region " Auto Generated "
#Region " Overrides di DataRow "
    Private dt740_032 As _740_032DataTable
    ''' <summary>
    ''' Caches the owning table as its typed class, so each property can reach its DataColumn field
    ''' directly.
    ''' </summary>
    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      Me.dt740_032 = CType(Me.Table, _740_032DataTable)
    End Sub
#End Region

#Region " Metodi e proprieta di accesso ai campi di DataTable "
    ''' <summary>
    ''' The getter passes the raw column value and the column name to GetFieldString; the setter
    ''' passes the new value through SetField instead of assigning the column directly.
    ''' </summary>
    Public Property FLAG() As String
      Get
        Return Me.GetFieldString(Me(dt740_032.FLAGColumn), dt740_032.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(dt740_032.FLAGColumn), Value, dt740_032.FLAGColumn.ColumnName)
      End Set
    End Property
    Public Property DatVar() As String
      Get
        Return Me.GetFieldString(Me(dt740_032.DatVarColumn), dt740_032.DatVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(dt740_032.DatVarColumn), Value, dt740_032.DatVarColumn.ColumnName)
      End Set
    End Property
    Public Property OraVar() As String
      Get
        Return Me.GetFieldString(Me(dt740_032.OraVarColumn), dt740_032.OraVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(dt740_032.OraVarColumn), Value, dt740_032.OraVarColumn.ColumnName)
      End Set
    End Property
    Public Property FlagEdit() As String
      Get
        Return Me.GetFieldString(Me(dt740_032.FlagEditColumn), dt740_032.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(dt740_032.FlagEditColumn), Value, dt740_032.FlagEditColumn.ColumnName)
      End Set
    End Property
    Public Property ChiavePadreDic() As String
      Get
        Return Me.GetFieldString(Me(dt740_032.ChiavePadreDicColumn), dt740_032.ChiavePadreDicColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(dt740_032.ChiavePadreDicColumn), Value, dt740_032.ChiavePadreDicColumn.ColumnName)
      End Set
    End Property
    Public Property ChiavePadreCustom() As String
      Get
        Return Me.GetFieldString(Me(dt740_032.ChiavePadreCustomColumn), dt740_032.ChiavePadreCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(dt740_032.ChiavePadreCustomColumn), Value, dt740_032.ChiavePadreCustomColumn.ColumnName)
      End Set
    End Property
    Public Property ChiaveCustom() As String
      Get
        Return Me.GetFieldString(Me(dt740_032.ChiaveCustomColumn), dt740_032.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(dt740_032.ChiaveCustomColumn), Value, dt740_032.ChiaveCustomColumn.ColumnName)
      End Set
    End Property
    Public Property Calc_CR() As Short
      Get
        Return Me.GetFieldShort(Me(dt740_032.Calc_CRColumn), dt740_032.Calc_CRColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        ' The check is a substring test on "0|1": since a Short's text never contains "|", only 0
        ' and 1 pass, while 2 or 10 do not. A rejected value shows a message box and leaves the
        ' column unchanged.
        If Not ("0|1".Contains(Value.ToString)) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_CR della tabella 740_032", Value.ToString))
          Exit Property
        End If
        Me.SetField(Me(dt740_032.Calc_CRColumn), Value, dt740_032.Calc_CRColumn.ColumnName)
      End Set
    End Property
    Public Property CR12Anno() As String
      Get
        Return Me.GetFieldString(Me(dt740_032.CR12AnnoColumn), dt740_032.CR12AnnoColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(dt740_032.CR12AnnoColumn), Value, dt740_032.CR12AnnoColumn.ColumnName)
      End Set
    End Property
    Public Property CR12Reint() As Short
      Get
        Return Me.GetFieldShort(Me(dt740_032.CR12ReintColumn), dt740_032.CR12ReintColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        ' The same substring test on "0|1|2" admits exactly 0, 1 and 2. For example, -1 gives
        ' "-1", which is not found, so a message appears and the stored value stays as it was.
        If Not ("0|1|2".Contains(Value.ToString)) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CR12Reint della tabella 740_032", Value.ToString))
          Exit Property
        End If
        Me.SetField(Me(dt740_032.CR12ReintColumn), Value, dt740_032.CR12ReintColumn.ColumnName)
      End Set
    End Property
    Public Property CR12Somma() As Long
      Get
        ' The parameterless getter always passes False as bolNegative; the indexed overload below
        ' lets the caller choose that flag.
        Return Me.GetFieldlong(Me(dt740_032.CR12SommaColumn), dt740_032.CR12SommaColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt740_032.CR12SommaColumn), Value, dt740_032.CR12SommaColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' A read-only overload that passes the caller's bolNegative to GetFieldlong; both overloads
    ''' read the same column.
    ''' </summary>
    Public ReadOnly Property CR12Somma(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt740_032.CR12SommaColumn), dt740_032.CR12SommaColumn.ColumnName, bolNegative)
      End Get

    End Property 'CR12Somma

    Public Property CR12Credito() As Long
      Get
        ' Like CR12Somma, the plain getter fixes bolNegative to False, and the indexed overload
        ' below passes the caller's choice instead.
        Return Me.GetFieldlong(Me(dt740_032.CR12CreditoColumn), dt740_032.CR12CreditoColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt740_032.CR12CreditoColumn), Value, dt740_032.CR12CreditoColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property CR12Credito(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt740_032.CR12CreditoColumn), dt740_032.CR12CreditoColumn.ColumnName, bolNegative)
      End Get

    End Property 'CR12Credito

    Public Property Sys_NumArc() As String
      Get
        Return Me.GetFieldString(Me(dt740_032.Sys_NumArcColumn), dt740_032.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(dt740_032.Sys_NumArcColumn), Value, dt740_032.Sys_NumArcColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Setting this directly overrides the auto-increment value, and it must still keep the
    ''' five-column key unique.
    ''' </summary>
    Public Property Sys_Identity() As Int32
      Get
        Return Me.GetFieldInt(Me(dt740_032.Sys_IdentityColumn), dt740_032.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Int32)
        Me.SetField(Me(dt740_032.Sys_IdentityColumn), Value, dt740_032.Sys_IdentityColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Must hold a value before the row is added to the table, because the column does not allow
    ''' nulls.
    ''' </summary>
    Public Property Sys_NumDic() As Int32
      Get
        Return Me.GetFieldInt(Me(dt740_032.Sys_NumDicColumn), dt740_032.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal Value As Int32)
        Me.SetField(Me(dt740_032.Sys_NumDicColumn), Value, dt740_032.Sys_NumDicColumn.ColumnName)
      End Set
    End Property
#End Region

#End Region

  End Class

End Class
