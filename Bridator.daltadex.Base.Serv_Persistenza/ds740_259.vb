' Defines a typed, serializable ADO.NET data set that holds one table named "740_259", plus the
' typed table and typed row classes for it. The data set builds its table from code, or, when
' deserialized, rebuilds it from a stored XML schema and then loads the serialized data. The table
' class creates fifteen columns and a five-column primary key. The row class exposes one property
' per column, each delegating to base-class field helpers. The data set keeps a field pointing at
' its table, and the table keeps fields pointing at its columns; InitVars must refresh these
' fields whenever the underlying objects are recreated, as in cloning and deserialization.
Option Strict On
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization
Imports System.IO
Imports System.Xml

<Serializable(), DebuggerStepThrough()> Public Class ds740_259
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Typed handle to the single table. InitClass or InitVars sets it, and the _740_259 property
    ''' returns it.
    ''' </summary>
    Private dt740_259 As _740_259DataTable

#Region "Init Class & Vars"
    Public Sub New()
      InitClass()
    End Sub
    ''' <summary>
    ''' Deserialization path. The table's shape comes from the "XmlSchema" entry, so the schema must
    ''' be rebuilt before GetSerializationData loads any rows into it.
    ''' </summary>
    Protected Sub New(info As SerializationInfo, context As StreamingContext)
      Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
      If strSchema IsNot Nothing Then
        Dim ds = New Data.DataSet()
        ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
        ' The typed table is added before Merge, so that Merge matches it by name and adds the
        ' schema's columns to it rather than adding a plain DataTable. The table is built by the
        ' constructor that takes a DataTable, which creates no columns of its own.
        If ds.Tables("740_259") IsNot Nothing Then Me.Tables.Add(New _740_259DataTable(ds.Tables("740_259")))
        Me.DataSetName = ds.DataSetName
        Me.EnforceConstraints = ds.EnforceConstraints
        ' MissingSchemaAction.Add copies the columns and constraints from the schema-only data set
        ' into the typed table. Passing False for preserveChanges lets the incoming values win.
        Me.Merge(ds, False, Data.MissingSchemaAction.Add)
        ' Binds the table field and its column fields to the objects that Merge just produced.
        InitVars()
      Else
        ' When the stored schema is Nothing, the default table is built from code, as in the
        ' parameterless constructor.
        InitClass()
      End If
      ' Loads the serialized data last, once the columns it targets exist.
      Me.GetSerializationData(info, context)
    End Sub
    ''' <summary>
    ''' Looks the table up by its name "740_259". If it is absent, the field stays Nothing and the
    ''' table's InitVars is skipped.
    ''' </summary>
    Friend Sub InitVars()
      dt740_259 = CType(MyBase.Tables("740_259"), _740_259DataTable)
      If dt740_259 IsNot Nothing Then dt740_259.InitVars()
    End Sub

    ''' <summary>
    ''' Creates the table, which builds its own columns and key. EnforceConstraints True makes the
    ''' unique key active as soon as rows are added.
    ''' </summary>
    Private Sub InitClass()
      MyBase.DataSetName = "ds740_259"
      MyBase.EnforceConstraints = True
      dt740_259 = New _740_259DataTable()
      MyBase.Tables.Add(dt740_259)
    End Sub
    ''' <summary>
    ''' Both overrides return False, so the Tables and Relations collections are reported as needing
    ''' no separate property serialization.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
      Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
      Return False
    End Function

    ''' <summary>
    ''' Scans the tables in order and returns the first one whose runtime type is exactly objtype.
    ''' It returns Nothing when none matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
      Dim objTable As DataTable
      For Each objTable In MyBase.Tables
        ' This is an identity comparison of Type objects, so a derived or base type does not
        ' match. For example, passing GetType(DataTableBase) finds nothing here.
        If objTable.GetType Is objtype = True Then
          Return CType(objTable, DataTableBase)
        End If
      Next
      Return Nothing
    End Function

#End Region
#Region "Table Collection"
    ''' <summary>
    ''' Returns the cached field, which is Nothing if deserialization found no table of that name.
    ''' </summary>
    Public ReadOnly Property [_740_259]() As _740_259DataTable
        Get
            Return dt740_259
        End Get
    End Property
#End Region

    ''' <summary>
    ''' The base Clone produces a new instance of this type. InitVars then points its field at the
    ''' table in the clone's own Tables collection.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
      Dim cln As ds740_259 = CType(MyBase.Clone, ds740_259)
      cln.InitVars()
      Return cln
    End Function

#Region "Data Table Class"
    ''' <summary>
    ''' Typed table. It caches each column in a field so that row properties can reach columns
    ''' without lookups by name.
    ''' </summary>
    <DebuggerStepThrough()> 
  Public Class _740_259DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
#Region "Column Definitions"
    ''' <summary>
    ''' Set either by InitClass, which creates the columns, or by InitVars, which finds existing
    ''' columns by name. Each field is Nothing if its column is missing.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadreDic As DataColumn
    Private dcChiavePadreCustom As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcCalcolo As DataColumn
    Private dcS_CodFis As DataColumn
    Private dcS_Cod As DataColumn
    Private dcS_Data As DataColumn
    Private dcS_Imp As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn
#End Region
#Region "Column Properties"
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
    Public ReadOnly Property CalcoloColumn() As DataColumn
        Get
            Return dcCalcolo
        End Get
    End Property
    Public ReadOnly Property S_CodFisColumn() As DataColumn
        Get
            Return dcS_CodFis
        End Get
    End Property
    Public ReadOnly Property S_CodColumn() As DataColumn
        Get
            Return dcS_Cod
        End Get
    End Property
    Public ReadOnly Property S_DataColumn() As DataColumn
        Get
            Return dcS_Data
        End Get
    End Property
    Public ReadOnly Property S_ImpColumn() As DataColumn
        Get
            Return dcS_Imp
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

    Public ReadOnly Property Count() As Integer
      Get
        Return MyBase.Rows.Count
      End Get
    End Property
    ''' <summary>
    ''' Casts the row at the given position. An index outside 0 to Count-1 throws from the Rows
    ''' collection.
    ''' </summary>
    Public ReadOnly Property Item(ByVal index As Integer) As _740_259Row
      Get
        Return CType(MyBase.Rows(index), _740_259Row)
      End Get
    End Property
  
#End Region

  
    ''' <summary>
    ''' The clone has its own columns, so InitVars rebinds the column fields to them by name.
    ''' Without this step, the clone's rows would read the original table's columns.
    ''' </summary>
    Public Overrides Function Clone() As DataTable
      Dim cln As _740_259DataTable = CType(MyBase.Clone, _740_259DataTable)
      cln.InitVars()
      Return cln
    End Function

    ''' <summary>
    ''' NewRow goes through NewRowFromBuilder below, which is why the cast holds. The row stays
    ''' detached until Add_740_259Row is called.
    ''' </summary>
    Public Function New_740_259Row() As _740_259Row
      Return CType(Me.NewRow, _740_259Row)
    End Function

    Public Sub Remove_740_259Row(ByVal row As _740_259Row)
      Me.Rows.Remove(row)
    End Sub

    ''' <summary>
    ''' Adding a row enforces MaxLength, non-null and the unique key. A duplicate five-part key, or
    ''' a missing Sys_NumDic, makes the add throw.
    ''' </summary>
    Public Sub Add_740_259Row(ByVal row As _740_259Row)
      Me.Rows.Add(row)
    End Sub
    ''' <summary>
    ''' Yields the rows as Object. Callers cast each one to _740_259Row, which holds because every
    ''' row is created by NewRowFromBuilder.
    ''' </summary>
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return Me.Rows.GetEnumerator()
    End Function
    ''' <summary>
    ''' Called by NewRow, so every row in this table is a _740_259Row.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _740_259Row(builder)
    End Function

    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_740_259Row)
    End Function

#Region "Primary Key"
    ''' <summary>
    ''' Rows.Find relies on the primary key set by the constraint in InitClass. The values must
    ''' follow that column order (ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc,
    ''' Sys_Identity). The method returns Nothing when no row matches.
    ''' </summary>
    Public Function FindByKey(ChiavePadreDic As String, ChiavePadreCustom As String, ChiaveCustom As String, Sys_NumArc As String, Sys_Identity As Integer) As _740_259Row
      Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_259Row)
    End Function
#End Region

    ''' <summary>
    ''' Builds a complete table named "740_259", the name the data set's InitVars looks for. It also
    ''' sets the base-class properties.
    ''' </summary>
    Friend Sub New()
            MyBase.New("740_259")
            InitClass()
            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

    ''' <summary>
    ''' Takes only the name from the given table and builds no columns. The deserialization path
    ''' relies on Merge to add them, followed by InitVars.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

    ''' <summary>
    ''' Resolves each column by name, leaving the field Nothing when a column is absent. It must run
    ''' after any operation that replaces the column objects.
    ''' </summary>
    Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
      dcDatVar = MyBase.Columns("DatVar")
      dcOraVar = MyBase.Columns("OraVar")
      dcFlagEdit = MyBase.Columns("FlagEdit")
      dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
      dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
      dcChiaveCustom = MyBase.Columns("ChiaveCustom")
      dcCalcolo = MyBase.Columns("Calcolo")
      dcS_CodFis = MyBase.Columns("S_CodFis")
      dcS_Cod = MyBase.Columns("S_Cod")
      dcS_Data = MyBase.Columns("S_Data")
      dcS_Imp = MyBase.Columns("S_Imp")
      dcSys_NumArc = MyBase.Columns("Sys_NumArc")
      dcSys_Identity = MyBase.Columns("Sys_Identity")
      dcSys_NumDic = MyBase.Columns("Sys_NumDic")
    End Sub

        ''' <summary>
        ''' Order matters: the constraint at the end needs every key column already added.
        ''' </summary>
        Private Sub InitClass()
      dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' A string longer than MaxLength is rejected on assignment. For example, a seven-character
      ' DatVar exceeds its limit of 6.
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
      ' The "PK" flag is metadata only. The key itself comes from the UniqueConstraint added at
      ' the end.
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
      dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCalcolo)
      dcS_CodFis = New DataColumn("S_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcS_CodFis.MaxLength = 11

            MyBase.Columns.Add(dcS_CodFis)
      dcS_Cod = New DataColumn("S_Cod", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcS_Cod)
      dcS_Data = New DataColumn("S_Data", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcS_Data.MaxLength = 8

            MyBase.Columns.Add(dcS_Data)
      dcS_Imp = New DataColumn("S_Imp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcS_Imp)
      dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcSys_NumArc.MaxLength = 3

            MyBase.Columns.Add(dcSys_NumArc)
      dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_Identity.AllowDBNull = False
      ' Each new row gets the next number: the first row gets 1 and the second gets 2. This keeps
      ' rows distinct even when the other four key columns repeat.
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1

            MyBase.Columns.Add(dcSys_Identity)
      dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      ' A row left without a Sys_NumDic value cannot be added to the table.
      dcSys_NumDic.AllowDBNull = False

            MyBase.Columns.Add(dcSys_NumDic)
      ' Passing True makes this constraint the table's PrimaryKey, which also disallows nulls in
      ' all five columns. Two rows may share the first four values if their Sys_Identity values
      ' differ.
      MyBase.Constraints.Add(New UniqueConstraint("Uqc740_259", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))

    End Sub

  End Class

#End Region

  ''' <summary>
  ''' Typed row. Each property reads and writes its column through the table reference captured when
  ''' the row is built.
  ''' </summary>
  <DebuggerStepThrough()> Public Class _740_259Row
    Inherits DataRowBase

    Private dt740_259 As _740_259DataTable

    ''' <summary>
    ''' Me.Table is already set by the builder, so the cast captures the owning typed table for all
    ''' accessors.
    ''' </summary>
    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      dt740_259 = CType(Me.Table, _740_259DataTable)
    End Sub


    ''' <summary>
    ''' Every property follows the same pattern. It reads through a typed GetField helper and writes
    ''' through SetField, passing the column's value and its name.
    ''' </summary>
    Public Property FLAG() As String
      Get
        Return GetFieldString(Me.Item(dt740_259.FLAGColumn), dt740_259.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me.Item(dt740_259.FLAGColumn), Value, dt740_259.FLAGColumn.ColumnName)
      End Set
    End Property
    Public Property DatVar() As String
      Get
        Return GetFieldString(Me.Item(dt740_259.DatVarColumn), dt740_259.DatVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me.Item(dt740_259.DatVarColumn), Value, dt740_259.DatVarColumn.ColumnName)
      End Set
    End Property
    Public Property OraVar() As String
      Get
        Return GetFieldString(Me.Item(dt740_259.OraVarColumn), dt740_259.OraVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me.Item(dt740_259.OraVarColumn), Value, dt740_259.OraVarColumn.ColumnName)
      End Set
    End Property
    Public Property FlagEdit() As String
      Get
        Return GetFieldString(Me.Item(dt740_259.FlagEditColumn), dt740_259.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me.Item(dt740_259.FlagEditColumn), Value, dt740_259.FlagEditColumn.ColumnName)
      End Set
    End Property
    Public Property ChiavePadreDic() As String
      Get
        Return GetFieldString(Me.Item(dt740_259.ChiavePadreDicColumn), dt740_259.ChiavePadreDicColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me.Item(dt740_259.ChiavePadreDicColumn), Value, dt740_259.ChiavePadreDicColumn.ColumnName)
      End Set
    End Property
    Public Property ChiavePadreCustom() As String
      Get
        Return GetFieldString(Me.Item(dt740_259.ChiavePadreCustomColumn), dt740_259.ChiavePadreCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me.Item(dt740_259.ChiavePadreCustomColumn), Value, dt740_259.ChiavePadreCustomColumn.ColumnName)
      End Set
    End Property
    Public Property ChiaveCustom() As String
      Get
        Return GetFieldString(Me.Item(dt740_259.ChiaveCustomColumn), dt740_259.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me.Item(dt740_259.ChiaveCustomColumn), Value, dt740_259.ChiaveCustomColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Calcolo and S_Cod are Int16 columns and are read through GetFieldShort.
    ''' </summary>
    Public Property Calcolo() As Int16
      Get
        Return GetFieldShort(Me.Item(dt740_259.CalcoloColumn), dt740_259.CalcoloColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        SetField(Me.Item(dt740_259.CalcoloColumn), Value, dt740_259.CalcoloColumn.ColumnName)
      End Set
    End Property
    Public Property S_CodFis() As String
      Get
        Return GetFieldString(Me.Item(dt740_259.S_CodFisColumn), dt740_259.S_CodFisColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me.Item(dt740_259.S_CodFisColumn), Value, dt740_259.S_CodFisColumn.ColumnName)
      End Set
    End Property
    Public Property S_Cod() As Int16
      Get
        Return GetFieldShort(Me.Item(dt740_259.S_CodColumn), dt740_259.S_CodColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
          ' Only 0, 1 and 2 are accepted. Value.ToString must appear inside "0|1|2", so a value
          ' such as 5 ("5") fails the check.
          Dim ValoriDominio = "0|1|2"
          If Not ValoriDominio.Contains(Value.ToString) Then
              ' A rejected value shows a message box and leaves the stored value unchanged. The
              ' setter raises no exception.
              MsgBox($"Il valore {Value.ToString} non e' un valore ammesso nel combo associato alla colonna S_Cod della tabella 740_259")
              Exit Property
          End If
          SetField(Me.Item(dt740_259.S_CodColumn), Value, dt740_259.S_CodColumn.ColumnName)
      End Set
    End Property
    Public Property S_Data() As String
      Get
        Return GetFieldString(Me.Item(dt740_259.S_DataColumn), dt740_259.S_DataColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me.Item(dt740_259.S_DataColumn), Value, dt740_259.S_DataColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Property di tipo Default si usa se voglio aggiornare un campo importo. setto quindi il suo valore assoluto
    ''' Non uso quidi indicatori di Debito/Credito
    ''' </summary>
    Public Property S_Imp() As Int64
      Get
        ' The default property passes False, which is the only difference from the indexed form
        ' below; both read the same column.
        Return GetFieldlong(Me.Item(dt740_259.S_ImpColumn), dt740_259.S_ImpColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me.Item(dt740_259.S_ImpColumn), Value, dt740_259.S_ImpColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Property di tipo Indexer utilizzato quando voglio specificare se il valore assoluto del campo 
    ''' deve essere positivo o negativo
    ''' Lo indicizzo con una variaible booleana in cui il Vero indica il valore negativo
    ''' </summary>
    Public ReadOnly Property S_Imp(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me.Item(dt740_259.S_ImpColumn), dt740_259.S_ImpColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Sys_NumArc() As String
      Get
        Return GetFieldString(Me.Item(dt740_259.Sys_NumArcColumn), dt740_259.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me.Item(dt740_259.Sys_NumArcColumn), Value, dt740_259.Sys_NumArcColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' The setter can overwrite the auto-incremented value. Because Sys_Identity is part of the
    ''' key, a duplicate value breaks the unique constraint.
    ''' </summary>
    Public Property Sys_Identity() As Int32
      Get
        Return GetFieldInt(Me.Item(dt740_259.Sys_IdentityColumn), dt740_259.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Int32)
        SetField(Me.Item(dt740_259.Sys_IdentityColumn), Value, dt740_259.Sys_IdentityColumn.ColumnName)
      End Set
    End Property
    Public Property Sys_NumDic() As Int32
      Get
        Return GetFieldInt(Me.Item(dt740_259.Sys_NumDicColumn), dt740_259.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal Value As Int32)
        SetField(Me.Item(dt740_259.Sys_NumDicColumn), Value, dt740_259.Sys_NumDicColumn.ColumnName)
      End Set
    End Property

  End Class

End Class
