' Defines a typed DataSet that holds one table, 740_127, with fifteen columns. It also defines a
' typed row class whose properties read and write those columns through the DataRowBase helpers,
' and a lookup by a five-column primary key. A new dataset builds the table and its columns in
' InitClass. A deserialized one rebuilds the schema from the serialized XmlSchema string, merges
' it, and then reads the data. After deserialization or cloning, InitVars must run so that the
' dataset's table field and the table's column fields point at the objects actually in the
' collections, because every typed row property reaches its column through those fields.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization

''' <summary>
''' Serializable is paired with the protected SerializationInfo constructor below, which is the one
''' used when an instance is rebuilt from a serialized stream.
''' </summary>
<Serializable(), DebuggerStepThrough()> Public Class ds740_127
    Inherits DataSetBase

    ''' <summary>
    ''' This is the cached typed reference to the single table; the _740_127 property returns it. It
    ''' is Nothing after deserialization if the schema had no table of that name.
    ''' </summary>
    Private dt740_127 As _740_127DataTable

    Sub New()

        MyBase.New()
        ' Builds the table with its columns and key from scratch, so a dataset made with New is
        ' usable at once with no schema reading.
        InitClass()

    End Sub

    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' The parameterless base constructor adds no tables; the schema below must supply them
        ' before any data is read.
        MyBase.New()
        ' Ricostruisce lo schema nella nuova istanza del dataset
        Dim strSchema As String = info.GetValue("XmlSchema", GetType(String))
        If Not IsNothing(strSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' The typed table built from a DataTable takes only its name and no columns. Its
            ' columns arrive through the Merge below with MissingSchemaAction.Add, which is why
            ' Merge must run before InitVars.
            If Not IsNothing(ds.Tables("740_127")) Then Tables.Add(New _740_127DataTable(ds.Tables("740_127")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The merge copies the schema, columns and constraints included, into the tables
            ' already added. A table present in the schema but not yet added is created here as a
            ' plain DataTable.
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            ' Runs after the merge so that the column fields bind to columns that now exist.
            ' Running it earlier would leave them Nothing.
            InitVars()
        Else
            ' With no schema, the standard table is built instead. In both branches the row data
            ' is read afterwards by GetSerializationData, which needs the tables and columns to be
            ' in place first.
            InitClass()
        End If
        ' legge il contenuto
        Me.GetSerializationData(info, context)
    End Sub


    '''<summary>
    ''' Reimposta il riferimento alla tabella contenuta nel dataset
    '''</summary>
    '''<remarks>Viene chiamato dopo la deserializzazione e dopo la clonazione</remarks>
    Friend Sub InitVars()
        ' Looks the table up by name. If it is missing, CType of Nothing gives Nothing and the
        ' column rebinding is skipped.
        dt740_127 = CType(Tables("740_127"), _740_127DataTable)
        If Not dt740_127 Is Nothing Then
            ' The column fields of the table are rebound by name so that the typed row properties
            ' find the columns that now belong to this table.
            dt740_127.InitVars()
        End If

    End Sub

    Private Sub InitClass()
        ' impostazione standard
        Me.DataSetName = "ds740_127"
        ' With constraints enforced, the five-column unique constraint and the non-null columns
        ' are checked when rows are added or changed.
        Me.EnforceConstraints = True
        ' impostazioni per tabella 740_127
        dt740_127 = New _740_127DataTable()
        ' The table is added only after its columns and constraint exist, because the table's
        ' InitClass runs in its constructor.
        Tables.Add(dt740_127)

    End Sub


    ''' <summary>
    ''' Indica sempre False, cosicché le tabelle non vengono serializzate come proprietà
    ''' </summary>
    ''' <remarks> Meccanismo usato anche per i dataset tipizzati</remarks>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Indica sempre False, cosicché le relazioni non vengono serializzate come proprietà
    ''' </summary>
    ''' <remarks> Meccanismo usato anche per i dataset tipizzati</remarks>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    '''<summary>
    ''' Gets table definition by class type.
    '''</summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase

        ' Each table is compared by its exact runtime type, so a table of a subclass of objtype
        ' does not match.
        Dim dt As DataTable

        For Each dt In Me.Tables
            If Equals(dt.GetType, objtype) Then
                ' Only a table whose type equals objtype reaches this cast, so it succeeds
                ' whenever objtype derives from DataTableBase.
                Return DirectCast(dt, DataTableBase)
            End If
        Next

        ' No table of that type gives Nothing, including for an empty Tables collection.
        Return Nothing

    End Function


    #Region " *** GetSet: definizione property per l'accesso diretto a singola tabella "
    Public ReadOnly Property _740_127() As _740_127DataTable
        Get
            ' This can be Nothing for a dataset deserialized from a schema without table 740_127.
            Return dt740_127
        End Get
    End Property
    #End Region

    #Region " *** Clone: Duplica schema e struttura "
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone copies schema only, not rows. InitVars on the copy then makes its table
        ' field and column fields refer to the clone's own objects.
        Dim cln As ds740_127 = CType(MyBase.Clone(), ds740_127)
        cln.InitVars()
        Return cln
    End Function
    #End Region

    #Region " *** TABLES schema definition "

    <DebuggerStepThrough()> _
  Public Class _740_127DataTable
      Inherits DataTableBase
      Implements System.Collections.IEnumerable

      #Region " *** Class data: colonne della tabella "

      ''' <summary>
      ''' These column fields are filled either by InitClass, for new tables, or by InitVars, after
      ''' cloning or deserialization. Every row property depends on them not being Nothing.
      ''' </summary>
      Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadreDic As DataColumn
    Private dcChiavePadreCustom As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcCalc_M As DataColumn
    Private dcM32c1 As DataColumn
    Private dcM32c3 As DataColumn
    Private dcM32Ali As DataColumn
    Private dcCalc_M32c3 As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn

#End Region

#Region " *** Costructor "

    Friend Sub New()

      MyBase.New("740_127")
      ' MyClass makes sure this class's InitClass runs even if a derived class declares its own.
      MyClass.InitClass()
      ' impostazioni proprietà tabella
      Me.NomeDatabase = "TELROTRO-2025"
      Me.YearForDbUnico = "2025"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "daltadex"


  End Sub

    Friend Sub New(ByVal table As DataTable)

      ' Only the name is taken from the given table. Columns are not created here and are expected
      ' to come later, through a merge followed by InitVars.
      MyBase.New(table.TableName)
      ' impostazioni proprietà tabella
      Me.NomeDatabase = "TELROTRO-2025"
      Me.YearForDbUnico = "2025"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "daltadex"


  End Sub

  '''<summary>
  ''' Reimposta i riferimenti alle colonne della tabella
  '''</summary>
  '''<remarks>Viene chiamato dopo la deserializzazione e dopo la clonazione</remarks>
  Friend Sub InitVars()

        ' Each lookup is by column name. A name missing from the schema leaves that field Nothing,
        ' and the matching row property would then fail.
        Me.dcFLAG = MyBase.Columns("FLAG")
        Me.dcDatVar = MyBase.Columns("DatVar")
        Me.dcOraVar = MyBase.Columns("OraVar")
        Me.dcFlagEdit = MyBase.Columns("FlagEdit")
        Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
        Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
        Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
        Me.dcCalc_M = MyBase.Columns("Calc_M")
        Me.dcM32c1 = MyBase.Columns("M32c1")
        Me.dcM32c3 = MyBase.Columns("M32c3")
        Me.dcM32Ali = MyBase.Columns("M32Ali")
        Me.dcCalc_M32c3 = MyBase.Columns("Calc_M32c3")
        Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
        Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
        Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")

  End Sub

  Private Sub InitClass()

        Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, MappingType.Element)
        ' MaxLength values are enforced by DataColumn when a string longer than the limit is
        ' assigned. For example, assigning two characters to FLAG throws.
        dcFLAG.MaxLength = 1

        Me.dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, MappingType.Element)
        dcDatVar.MaxLength = 6

        Me.dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, MappingType.Element)
        dcOraVar.MaxLength = 4

        Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, MappingType.Element)
        dcFlagEdit.MaxLength = 1

        Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, MappingType.Element)
        dcChiavePadreDic.MaxLength = 4
        ' ChiavePadreDic, ChiavePadreCustom and ChiaveCustom carry the "PK" extended property.
        ' Sys_NumArc and Sys_Identity belong to the unique key below but do not carry it.
        dcChiavePadreDic.ExtendedProperties.Add("PK", True)

        Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, MappingType.Element)
        dcChiavePadreCustom.MaxLength = 3
        dcChiavePadreCustom.ExtendedProperties.Add("PK", True)

        Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, MappingType.Element)
        dcChiaveCustom.MaxLength = 3
        dcChiaveCustom.ExtendedProperties.Add("PK", True)

        ' Calc_M, M32Ali and Calc_M32c3 are Short columns. Only the setters of the first two
        ' restrict the allowed values.
        Me.dcCalc_M = New DataColumn("Calc_M", GetType(Short), Nothing, MappingType.Element)

        Me.dcM32c1 = New DataColumn("M32c1", GetType(Long), Nothing, MappingType.Element)

        Me.dcM32c3 = New DataColumn("M32c3", GetType(Long), Nothing, MappingType.Element)

        Me.dcM32Ali = New DataColumn("M32Ali", GetType(Short), Nothing, MappingType.Element)

        Me.dcCalc_M32c3 = New DataColumn("Calc_M32c3", GetType(Short), Nothing, MappingType.Element)

        Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, MappingType.Element)
        dcSys_NumArc.MaxLength = 3

        Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, MappingType.Element)
        ' The column does not allow nulls, but auto-increment fills it on each new row, so callers
        ' need not set it.
        dcSys_Identity.AllowDBNull = False
        dcSys_Identity.AutoIncrement = True
        ' With seed 1 and step 1, the first rows created in an empty table get 1, 2, 3 and so on.
        dcSys_Identity.AutoIncrementSeed = 1
        dcSys_Identity.AutoIncrementStep = 1

        Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, MappingType.Element)
        ' Sys_NumDic has no default or auto-increment. A row must have it set before
        ' Add_740_127Row, or DataTable rejects the row as having a null in a non-null column.
        dcSys_NumDic.AllowDBNull = False

        ' The order of these Adds fixes the column positions, FLAG at 0 through Sys_NumDic at 14.
        MyBase.Columns.Add(Me.dcFLAG)
        MyBase.Columns.Add(Me.dcDatVar)
        MyBase.Columns.Add(Me.dcOraVar)
        MyBase.Columns.Add(Me.dcFlagEdit)
        MyBase.Columns.Add(Me.dcChiavePadreDic)
        MyBase.Columns.Add(Me.dcChiavePadreCustom)
        MyBase.Columns.Add(Me.dcChiaveCustom)
        MyBase.Columns.Add(Me.dcCalc_M)
        MyBase.Columns.Add(Me.dcM32c1)
        MyBase.Columns.Add(Me.dcM32c3)
        MyBase.Columns.Add(Me.dcM32Ali)
        MyBase.Columns.Add(Me.dcCalc_M32c3)
        MyBase.Columns.Add(Me.dcSys_NumArc)
        MyBase.Columns.Add(Me.dcSys_Identity)
        MyBase.Columns.Add(Me.dcSys_NumDic)

        ' The True argument makes these five columns the table's primary key, and that key is what
        ' FindByKey's Rows.Find relies on. Two rows with the same five values cannot both be in
        ' the table; the second is rejected with a constraint error.
        MyBase.Constraints.Add(New UniqueConstraint("Uqc740_127", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))

    End Sub

#End Region

#Region " *** GetSet: definisce coppie get e set per proprieta' del dataset, presentando le proprieta' della tabella attraverso chiamate omonime "

    ''' <summary>
    ''' These accessors expose the cached column fields, which the row class uses to read and write
    ''' each field.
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

    Public ReadOnly Property M32c1Column() As DataColumn
        Get
            Return Me.dcM32c1
        End Get
    End Property

    Public ReadOnly Property M32c3Column() As DataColumn
        Get
            Return Me.dcM32c3
        End Get
    End Property

    Public ReadOnly Property M32AliColumn() As DataColumn
        Get
            Return Me.dcM32Ali
        End Get
    End Property

    Public ReadOnly Property Calc_M32c3Column() As DataColumn
        Get
            Return Me.dcCalc_M32c3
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

#End Region

#Region " *** Properties d'istanza per accedere in modo tipizzato alle righe ed ai dati "

    Public ReadOnly Property Count() As Integer
      Get
        ' The count includes every row in the collection, including rows whose state is Deleted,
        ' because Rows keeps them until changes are accepted.
        Return MyBase.Rows.Count
      End Get
    End Property

    Public Default ReadOnly Property Item(ByVal index As Integer) As _740_127Row
      Get
        ' The cast succeeds for rows created through this table, because NewRowFromBuilder builds
        ' them as _740_127Row. An index outside 0 to Count minus 1 throws.
        Return CType(Rows(index), _740_127Row)
      End Get
    End Property
#End Region

#Region " *** Clone: Duplica schema e struttura "

    Public Overrides Function Clone() As Global.System.Data.DataTable
      ' The base Clone copies structure without rows. InitVars rebinds the clone's column fields
      ' to its own columns.
      Dim cln As _740_127DataTable = CType(MyBase.Clone(), _740_127DataTable)
      cln.InitVars()
      Return cln
    End Function

#End Region

#Region " *** Gestione Tabella: New, Remove,eventuale Find se c'è la PK "

    ''' <summary>
    ''' Create new typed row.
    ''' </summary>
    Public Function New_740_127Row() As _740_127Row
      ' NewRow calls the NewRowFromBuilder override, so the returned row is typed. It is detached
      ' and gets its Sys_Identity value, but it is not in the table until Add_740_127Row.
      Return CType(NewRow(), _740_127Row)
    End Function

    ''' <summary>
    ''' Remove passed row from table
    ''' </summary>
    Public Sub Remove_740_127Row(ByVal row As _740_127Row)
      ' Rows.Remove takes the row out of the collection at once instead of marking it Deleted, so
      ' no deleted state is left for change tracking to pick up.
      MyBase.Rows.Remove(row)
    End Sub


    ''' <summary>
    ''' Aggiunge la riga alla tabella
    ''' </summary>
    Public Sub Add_740_127Row(ByVal row As _740_127Row)
      ' Adding checks the non-null and unique-key rules. For example, a row with Sys_NumDic unset,
      ' or with the same five key values as an existing row, is refused.
      MyBase.Rows.Add(row)
    End Sub


    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      ' For Each over the table enumerates its DataRowCollection and yields the rows as Object.
      Return MyBase.Rows.GetEnumerator
    End Function

    ''' <summary>
    ''' Costruisce una riga di un tipo specifico con lo stesso schema (utilizzata per le new row)
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      ' DataTable calls this whenever it creates a row, which is why every row of this table can
      ' be cast to _740_127Row.
      Return New _740_127Row(builder)
    End Function

    ''' <summary>
    ''' Restituisce il tipo della riga tipizzata
    ''' </summary>
    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_740_127Row)
    End Function

    #Region " *** Gestione Ricerca su PK per: behaviour, kind, purpose "

  Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_127Row
    
    ' The values must follow the key column order in InitClass. The result is Nothing when no row
    ' matches; for example, FindByKey("A", "B", "C", "D", 5) looks for exactly that five-part key.
    Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}),_740_127Row)
    
  End Function

  #End Region

#End Region

End Class

#End Region

#Region " *** Definizione della riga della tabella 740_127: properties e metodi "

  <DebuggerStepThrough()> _
  Public Class _740_127Row
    Inherits DataRowBase

#Region " *** Proprieta' della riga "

    ''' <summary>
    ''' This is the typed parent table, cached once so that each property can reach its column
    ''' fields without casting Me.Table on every access.
    ''' </summary>
    Private dt740_127 As _740_127DataTable

    Friend Sub New(ByVal rb As DataRowBuilder)

      MyBase.New(rb)
      ' Me.Table is already set by the builder. The cast succeeds because only _740_127DataTable
      ' creates rows of this type.
      Me.dt740_127 = CType(Me.Table, _740_127DataTable)

  End Sub

  ''' <summary>
  ''' Effettua la get e set della colonna FLAG
  ''' </summary>
  Public Property FLAG() As String
    Get
      ' Getters pass the raw field value and the column name to the DataRowBase helpers, which do
      ' the conversion to the property's type.
      Return MyBase.GetFieldString(Item(dt740_127.FLAGColumn), dt740_127.FLAGColumn.ColumnName)
    End Get
    Set(ByVal Value As String)
      MyBase.SetField(Item(dt740_127.FLAGColumn), Value, dt740_127.FLAGColumn.ColumnName)
    End Set
  End Property

  ''' <summary>
  ''' Effettua la get e set della colonna DatVar
  ''' </summary>
  Public Property DatVar() As String
    Get
      Return MyBase.GetFieldString(Item(dt740_127.DatVarColumn), dt740_127.DatVarColumn.ColumnName)
    End Get
    Set(ByVal Value As String)
      MyBase.SetField(Item(dt740_127.DatVarColumn), Value, dt740_127.DatVarColumn.ColumnName)
    End Set
  End Property

  ''' <summary>
  ''' Effettua la get e set della colonna OraVar
  ''' </summary>
  Public Property OraVar() As String
    Get
      Return MyBase.GetFieldString(Item(dt740_127.OraVarColumn), dt740_127.OraVarColumn.ColumnName)
    End Get
    Set(ByVal Value As String)
      MyBase.SetField(Item(dt740_127.OraVarColumn), Value, dt740_127.OraVarColumn.ColumnName)
    End Set
  End Property

  ''' <summary>
  ''' Effettua la get e set della colonna FlagEdit
  ''' </summary>
  Public Property FlagEdit() As String
    Get
      Return MyBase.GetFieldString(Item(dt740_127.FlagEditColumn), dt740_127.FlagEditColumn.ColumnName)
    End Get
    Set(ByVal Value As String)
      MyBase.SetField(Item(dt740_127.FlagEditColumn), Value, dt740_127.FlagEditColumn.ColumnName)
    End Set
  End Property

  ''' <summary>
  ''' Effettua la get e set della colonna ChiavePadreDic
  ''' </summary>
  Public Property ChiavePadreDic() As String
    Get
      Return MyBase.GetFieldString(Item(dt740_127.ChiavePadreDicColumn), dt740_127.ChiavePadreDicColumn.ColumnName)
    End Get
    Set(ByVal Value As String)
      MyBase.SetField(Item(dt740_127.ChiavePadreDicColumn), Value, dt740_127.ChiavePadreDicColumn.ColumnName)
    End Set
  End Property

  ''' <summary>
  ''' Effettua la get e set della colonna ChiavePadreCustom
  ''' </summary>
  Public Property ChiavePadreCustom() As String
    Get
      Return MyBase.GetFieldString(Item(dt740_127.ChiavePadreCustomColumn), dt740_127.ChiavePadreCustomColumn.ColumnName)
    End Get
    Set(ByVal Value As String)
      MyBase.SetField(Item(dt740_127.ChiavePadreCustomColumn), Value, dt740_127.ChiavePadreCustomColumn.ColumnName)
    End Set
  End Property

  ''' <summary>
  ''' Effettua la get e set della colonna ChiaveCustom
  ''' </summary>
  Public Property ChiaveCustom() As String
    Get
      Return MyBase.GetFieldString(Item(dt740_127.ChiaveCustomColumn), dt740_127.ChiaveCustomColumn.ColumnName)
    End Get
    Set(ByVal Value As String)
      MyBase.SetField(Item(dt740_127.ChiaveCustomColumn), Value, dt740_127.ChiaveCustomColumn.ColumnName)
    End Set
  End Property

  ''' <summary>
  ''' Effettua la get e set della colonna Calc_M
  ''' </summary>
  Public Property Calc_M() As Short
    Get
      Return MyBase.GetFieldShort(Item(dt740_127.Calc_MColumn), dt740_127.Calc_MColumn.ColumnName)
    End Get
    Set(ByVal Value As Short)
      ' Value.ToString is searched as a substring of the allowed list. For example, 1 becomes "1"
      ' and is found, so it is stored; 5 or -1 is not found, so a message box is shown and the
      ' field keeps its old value.
      Dim strapp As String = "0|1"
      If Not strapp.Contains(Value.ToString) Then
         MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_M della tabella 740_127", Value.ToString))
      Else
        MyBase.SetField(Item(dt740_127.Calc_MColumn), Value, dt740_127.Calc_MColumn.ColumnName)
      End If
    End Set
  End Property

  ''' <summary>
  ''' Effettua la get e set della colonna M32c1
  ''' </summary>
  Public Property M32c1() As Long
    Get
      ' The parameterless form always passes False as the flag; the overload below lets the caller
      ' choose it.
      Return MyBase.GetFieldlong(Item(dt740_127.M32c1Column), dt740_127.M32c1Column.ColumnName, False)
    End Get
    Set(ByVal Value As Long)
      MyBase.SetField(Item(dt740_127.M32c1Column), Value, dt740_127.M32c1Column.ColumnName)
    End Set
  End Property

  ''' <summary>
  ''' Implements property accepting bool param to specify if negative value is allowed
  ''' </summary>
  Public ReadOnly Property M32c1(ByVal bolNegative As Boolean) As Long
    Get
      Return MyBase.GetFieldlong(Item(dt740_127.M32c1Column), dt740_127.M32c1Column.ColumnName, bolNegative)
    End Get

  End Property


  ''' <summary>
  ''' Effettua la get e set della colonna M32c3
  ''' </summary>
  Public Property M32c3() As Long
    Get
      Return MyBase.GetFieldlong(Item(dt740_127.M32c3Column), dt740_127.M32c3Column.ColumnName, False)
    End Get
    Set(ByVal Value As Long)
      MyBase.SetField(Item(dt740_127.M32c3Column), Value, dt740_127.M32c3Column.ColumnName)
    End Set
  End Property

  ''' <summary>
  ''' Implements property accepting bool param to specify if negative value is allowed
  ''' </summary>
  Public ReadOnly Property M32c3(ByVal bolNegative As Boolean) As Long
    Get
      Return MyBase.GetFieldlong(Item(dt740_127.M32c3Column), dt740_127.M32c3Column.ColumnName, bolNegative)
    End Get

  End Property


  ''' <summary>
  ''' Effettua la get e set della colonna M32Ali
  ''' </summary>
  Public Property M32Ali() As Short
    Get
      Return MyBase.GetFieldShort(Item(dt740_127.M32AliColumn), dt740_127.M32AliColumn.ColumnName)
    End Get
    Set(ByVal Value As Short)
      ' The same substring check is used with four choices. For example, 2 is stored, while 12
      ' gives "12", which is not in "0|1|2|3", so it is rejected with a message.
      Dim strapp As String = "0|1|2|3"
      If Not strapp.Contains(Value.ToString) Then
         MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M32Ali della tabella 740_127", Value.ToString))
      Else
        MyBase.SetField(Item(dt740_127.M32AliColumn), Value, dt740_127.M32AliColumn.ColumnName)
      End If
    End Set
  End Property

  ''' <summary>
  ''' Effettua la get e set della colonna Calc_M32c3
  ''' </summary>
  Public Property Calc_M32c3() As Short
    Get
      Return MyBase.GetFieldShort(Item(dt740_127.Calc_M32c3Column), dt740_127.Calc_M32c3Column.ColumnName)
    End Get
    Set(ByVal Value As Short)
      ' Unlike Calc_M, this setter stores any Short without checking against a list.
      MyBase.SetField(Item(dt740_127.Calc_M32c3Column), Value, dt740_127.Calc_M32c3Column.ColumnName)
    End Set
  End Property

  ''' <summary>
  ''' Effettua la get e set della colonna Sys_NumArc
  ''' </summary>
  Public Property Sys_NumArc() As String
    Get
      Return MyBase.GetFieldString(Item(dt740_127.Sys_NumArcColumn), dt740_127.Sys_NumArcColumn.ColumnName)
    End Get
    Set(ByVal Value As String)
      MyBase.SetField(Item(dt740_127.Sys_NumArcColumn), Value, dt740_127.Sys_NumArcColumn.ColumnName)
    End Set
  End Property

  ''' <summary>
  ''' Effettua la get e set della colonna Sys_Identity
  ''' </summary>
  Public Property Sys_Identity() As Integer
    Get
      Return MyBase.GetFieldInt(Item(dt740_127.Sys_IdentityColumn), dt740_127.Sys_IdentityColumn.ColumnName)
    End Get
    Set(ByVal Value As Integer)
      ' Assigning a value replaces the auto-incremented number. The row then falls under the
      ' unique-key check with the new value.
      MyBase.SetField(Item(dt740_127.Sys_IdentityColumn), Value, dt740_127.Sys_IdentityColumn.ColumnName)
    End Set
  End Property

  ''' <summary>
  ''' Effettua la get e set della colonna Sys_NumDic
  ''' </summary>
  Public Property Sys_NumDic() As Integer
    Get
      Return MyBase.GetFieldInt(Item(dt740_127.Sys_NumDicColumn), dt740_127.Sys_NumDicColumn.ColumnName)
    End Get
    Set(ByVal Value As Integer)
      ' The value must be set on each new row before it is added, because the column does not
      ' allow nulls.
      MyBase.SetField(Item(dt740_127.Sys_NumDicColumn), Value, dt740_127.Sys_NumDicColumn.ColumnName)
    End Set
  End Property

#End Region

  End Class

#End Region

End Class
