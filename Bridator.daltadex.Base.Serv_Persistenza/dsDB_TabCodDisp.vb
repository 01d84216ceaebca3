' Defines a typed ADO.NET DataSet that holds a single table of fifteen columns, together with that
' table's class and its typed row class. The dataset creates or rebuilds the table. The table
' builds its columns and key and hands out typed rows. Each row reads and writes its fields
' through the table's cached DataColumn fields, using helpers from the row base class. Those
' cached column fields are shared state: when a path produces column objects without going through
' InitClass (deserialization, Clone), it must end with InitVars so the fields point at the live
' columns.
Imports Bridator.Framework.Base.Serv_DefBase


''' <summary>
''' DebuggerStepThrough makes the debugger step over this class and the nested ones, so breakpoints
''' placed inside them are the way to debug this code.
''' </summary>
<Serializable(), DebuggerStepThrough()> Public Class dsDB_TabCodDisp
    Inherits DataSetBase

#Region " Variabili Locali "
    ''' <summary>
    ''' Cached reference to the typed table; both constructor paths and Clone set it, and the typed
    ''' property returns it.
    ''' </summary>
    Private dtDB_TabCodDisp As _DB_TabCodDispDataTable
#End Region

#Region " New di Classe "
    ''' <summary>
    ''' A fresh instance gets its table and columns from InitClass, with no schema read.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization path: when a schema string was serialized, the table is rebuilt from it;
    ''' otherwise the default schema is built, and in both cases the data is read afterwards.
    ''' </summary>
    Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
        MyBase.New()
        Dim xs As String = info.GetValue("XmlSchema", GetType(System.String))
        If (xs IsNot Nothing) Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(xs)))
            ' The New(table) constructor copies only the table name and settings and adds no
            ' columns; the Merge below supplies them.
            If (ds.Tables("DB_TabCodDisp") IsNot Nothing) Then Tables.Add(New _DB_TabCodDispDataTable(ds.Tables("DB_TabCodDisp")))
            ' These are copied before the Merge, so EnforceConstraints matches the serialized
            ' dataset while rows and constraints arrive.
            DataSetName = ds.DataSetName : EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets the merge create every column and constraint that the
            ' empty typed table still lacks, and False keeps existing changes.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' This rebinds the cached column fields to the columns the Merge just created; without
            ' it, row properties would work with Nothing columns.
            InitVars()
        Else
            InitClass()
        End If
        ' Reads the serialized content into the dataset once the schema is in place.
        GetSerializationData(info, context)
    End Sub
#End Region

#Region " InitVars & InitClass "
    ''' <summary>
    ''' Rebinds cached references after the table set has been replaced; Clone and the
    ''' deserialization constructor call it.
    ''' </summary>
    Friend Sub InitVars()
        ' The indexer gives Nothing when no table has this name, so the check below skips the
        ' column rebinding in that case.
        dtDB_TabCodDisp = CType(Tables("DB_TabCodDisp"), _DB_TabCodDispDataTable)
        If Not (dtDB_TabCodDisp Is Nothing) Then dtDB_TabCodDisp.InitVars()
    End Sub

    ''' <summary>
    ''' Sets the dataset name, turns constraint checking on (so the KeyPrg key is enforced), and
    ''' registers the table built with its full column set.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "dsDB_TabCodDisp" : EnforceConstraints = True
        dtDB_TabCodDisp = New _DB_TabCodDispDataTable()
        Tables.Add(dtDB_TabCodDisp)
    End Sub
#End Region

#Region " Shoudl Serialize (Tables & Relations) Functions "
    ''' <summary>
    ''' Returning False in both functions keeps the Tables and Relations collections out of
    ''' property-level serialization; the table content travels through the schema and data instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
#End Region

#Region " Function GetTabellaByType "
    ''' <summary>
    ''' Matches on exact runtime type, not on subclasses, and returns the first match. A type with
    ''' no matching table, or Nothing, gives Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each dt As DataTable In Me.Tables
            If Equals(dt.GetType(), objtype) Then Return CType(dt, DataTableBase)
        Next
        Return Nothing
    End Function
#End Region

#Region " Properties Tabelle "
    ''' <summary>
    ''' Returns Nothing only if the table named DB_TabCodDisp was missing after deserialization.
    ''' </summary>
    Public ReadOnly Property _DB_TabCodDisp() As _DB_TabCodDispDataTable
        Get
            Return dtDB_TabCodDisp
        End Get
    End Property
#End Region

#Region " Override Function Clone + Custom "
    ''' <summary>
    ''' MyBase.Clone copies the schema but no rows, and creates new table and column objects;
    ''' InitVars makes the clone's cached fields point at its own copies instead of at this
    ''' instance's.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As dsDB_TabCodDisp = CType(MyBase.Clone(), dsDB_TabCodDisp)
        cln.InitVars()
        Return cln
    End Function
#End Region

#Region " Classi per le Tabelle "
 ''' <summary>
 ''' Typed table: it owns the column definitions, the KeyPrg primary key, and the creation of typed
 ''' rows.
 ''' </summary>
 <DebuggerStepThrough()> Public Class _DB_TabCodDispDataTable
  Inherits DataTableBase
  Implements IEnumerable

#Region " Colonne della Tabella "
  Private dcFLAG As DataColumn
  Private dcDatVar As DataColumn
  Private dcOraVar As DataColumn
  Private dcKeyPrg As DataColumn
  Private dcDescrizione As DataColumn
  Private dcCodRegione As DataColumn
  Private dcCodifica As DataColumn
  Private dcImpCon As DataColumn
  Private dcAiutoStatoAut As DataColumn
  Private dcRegime As DataColumn
  Private dcAliquota As DataColumn
  Private dcTipologia As DataColumn
  Private dcManuale As DataColumn
  Private dcDataVar As DataColumn
  Private dcSys_Identity As DataColumn
#End Region

#Region " Proprieta Tabella "
  ''' <summary>
  ''' The full constructor builds the columns first, then sets the base-class settings that the
  ''' other constructor also sets.
  ''' </summary>
  Friend Sub New()
   MyBase.New("DB_TabCodDisp")
   InitClass()
   NomeDatabase = "TELROTRO-2023"
   YearForDbUnico = "2023"
   Schema = ""
   OrdineAggiornamento = 0
   ProgramNs = "daltadex"
  End Sub

  ''' <summary>
  ''' Used during deserialization: it takes only the name from the given table, leaving the columns
  ''' to be merged in and bound later by InitVars.
  ''' </summary>
  Friend Sub New(ByVal table As DataTable)
   MyBase.New(table.TableName)
   NomeDatabase = "TELROTRO-2023"
   YearForDbUnico = "2023"
   Schema = ""
   OrdineAggiornamento = 0
   ProgramNs = "daltadex"
  End Sub

  ''' <summary>
  ''' Columns(name) returns Nothing for a missing name, so a schema without one of these columns
  ''' leaves that field Nothing and its row property unusable.
  ''' </summary>
  Friend Sub InitVars()
   dcFLAG = MyBase.Columns("FLAG")
   dcDatVar = MyBase.Columns("DatVar")
   dcOraVar = MyBase.Columns("OraVar")
   dcKeyPrg = MyBase.Columns("KeyPrg")
   dcDescrizione = MyBase.Columns("Descrizione")
   dcCodRegione = MyBase.Columns("CodRegione")
   dcCodifica = MyBase.Columns("Codifica")
   dcImpCon = MyBase.Columns("ImpCon")
   dcAiutoStatoAut = MyBase.Columns("AiutoStatoAut")
   dcRegime = MyBase.Columns("Regime")
   dcAliquota = MyBase.Columns("Aliquota")
   dcTipologia = MyBase.Columns("Tipologia")
   dcManuale = MyBase.Columns("Manuale")
   dcDataVar = MyBase.Columns("DataVar")
   dcSys_Identity = MyBase.Columns("Sys_Identity")
  End Sub

  ''' <summary>
  ''' Strings longer than a column's MaxLength are rejected by the DataColumn when assigned; for
  ''' example, a 4-character KeyPrg fails against its limit of 3.
  ''' </summary>
  Private Sub InitClass()
   dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, MappingType.Element)
   dcFLAG.MaxLength = 1
   MyBase.Columns.Add(dcFLAG)
   dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, MappingType.Element)
   dcDatVar.MaxLength = 6
   MyBase.Columns.Add(dcDatVar)
   dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, MappingType.Element)
   dcOraVar.MaxLength = 4
   MyBase.Columns.Add(dcOraVar)
   dcKeyPrg = New DataColumn("KeyPrg", GetType(System.String), Nothing, MappingType.Element)
   dcKeyPrg.MaxLength = 3
   MyBase.Columns.Add(dcKeyPrg)
   dcDescrizione = New DataColumn("Descrizione", GetType(System.String), Nothing, MappingType.Element)
   dcDescrizione.MaxLength = 40
   MyBase.Columns.Add(dcDescrizione)
   dcCodRegione = New DataColumn("CodRegione", GetType(System.String), Nothing, MappingType.Element)
   dcCodRegione.MaxLength = 2
   MyBase.Columns.Add(dcCodRegione)
   dcCodifica = New DataColumn("Codifica", GetType(System.String), Nothing, MappingType.Element)
   dcCodifica.MaxLength = 6
   MyBase.Columns.Add(dcCodifica)
   dcImpCon = New DataColumn("ImpCon", GetType(System.String), Nothing, MappingType.Element)
   dcImpCon.MaxLength = 1
   MyBase.Columns.Add(dcImpCon)
   dcAiutoStatoAut = New DataColumn("AiutoStatoAut", GetType(System.String), Nothing, MappingType.Element)
   dcAiutoStatoAut.MaxLength = 1
   MyBase.Columns.Add(dcAiutoStatoAut)
   dcRegime = New DataColumn("Regime", GetType(System.String), Nothing, MappingType.Element)
   dcRegime.MaxLength = 60
   MyBase.Columns.Add(dcRegime)
   dcAliquota = New DataColumn("Aliquota", GetType(System.Decimal), Nothing, MappingType.Element)
   MyBase.Columns.Add(dcAliquota)
   dcTipologia = New DataColumn("Tipologia", GetType(System.Int16), Nothing, MappingType.Element)
   MyBase.Columns.Add(dcTipologia)
   dcManuale = New DataColumn("Manuale", GetType(System.String), Nothing, MappingType.Element)
   dcManuale.MaxLength = 1
   MyBase.Columns.Add(dcManuale)
   dcDataVar = New DataColumn("DataVar", GetType(System.String), Nothing, MappingType.Element)
   dcDataVar.MaxLength = 8
   MyBase.Columns.Add(dcDataVar)
   ' Sys_Identity is generated locally: with seed 1 and step 1, the first three rows added to an
   ' empty table get 1, 2 and 3.
   dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, MappingType.Element)
   dcSys_Identity.AllowDBNull = False
   dcSys_Identity.AutoIncrement = True
   dcSys_Identity.AutoIncrementSeed = 1
   dcSys_Identity.AutoIncrementStep = 1
   MyBase.Columns.Add(dcSys_Identity)
   ' The True argument makes KeyPrg the primary key, which also disallows nulls. Adding a second
   ' row with the same KeyPrg raises a ConstraintException, and FindByKey depends on this key.
   Constraints.Add(New UniqueConstraint("UqcDB_TabCodDisp", New DataColumn() {dcKeyPrg}, True))
  End Sub

  ''' <summary>
  ''' The column properties return the cached fields, so they reflect whatever InitClass or InitVars
  ''' last bound.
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
  Public ReadOnly Property KeyPrgColumn() As DataColumn
  Get
    Return dcKeyPrg
  End Get
  End Property
  Public ReadOnly Property DescrizioneColumn() As DataColumn
  Get
    Return dcDescrizione
  End Get
  End Property
  Public ReadOnly Property CodRegioneColumn() As DataColumn
  Get
    Return dcCodRegione
  End Get
  End Property
  Public ReadOnly Property CodificaColumn() As DataColumn
  Get
    Return dcCodifica
  End Get
  End Property
  Public ReadOnly Property ImpConColumn() As DataColumn
  Get
    Return dcImpCon
  End Get
  End Property
  Public ReadOnly Property AiutoStatoAutColumn() As DataColumn
  Get
    Return dcAiutoStatoAut
  End Get
  End Property
  Public ReadOnly Property RegimeColumn() As DataColumn
  Get
    Return dcRegime
  End Get
  End Property
  Public ReadOnly Property AliquotaColumn() As DataColumn
  Get
    Return dcAliquota
  End Get
  End Property
  Public ReadOnly Property TipologiaColumn() As DataColumn
  Get
    Return dcTipologia
  End Get
  End Property
  Public ReadOnly Property ManualeColumn() As DataColumn
  Get
    Return dcManuale
  End Get
  End Property
  Public ReadOnly Property DataVarColumn() As DataColumn
  Get
    Return dcDataVar
  End Get
  End Property
  Public ReadOnly Property Sys_IdentityColumn() As DataColumn
  Get
   Return dcSys_Identity
  End Get
  End Property
#End Region

#Region " Indexer & Collection Methods "
  ''' <summary>
  ''' This counts every row in the collection, including rows marked Deleted but not yet accepted.
  ''' </summary>
  Public ReadOnly Property Count() As Integer
  Get
    Return MyBase.Rows.Count
  End Get
  End Property

  ''' <summary>
  ''' The index runs from 0 to Count - 1; outside that range the row collection throws.
  ''' </summary>
  Default Public ReadOnly Property Item(ByVal index As Integer) As _DB_TabCodDispRow
  Get
    Return CType(MyBase.Rows(index), _DB_TabCodDispRow)
  End Get
  End Property

  ''' <summary>
  ''' As with the dataset, the clone's column fields must be rebound to its own new columns.
  ''' </summary>
  Public Overrides Function Clone() As DataTable
    Dim cln As _DB_TabCodDispDataTable = CType(MyBase.Clone(), _DB_TabCodDispDataTable)
    cln.InitVars()
    Return cln
  End Function

  ''' <summary>
  ''' The row comes back detached, with Sys_Identity already assigned; it joins the table only
  ''' through Add_DB_TabCodDispRow.
  ''' </summary>
  Public Function New_DB_TabCodDispRow() As _DB_TabCodDispRow
    Return CType(MyBase.NewRow(), _DB_TabCodDispRow)
  End Function

  ''' <summary>
  ''' Rows.Remove takes the row out of the collection outright instead of marking it Deleted, so
  ''' GetChanges will not report it as a deletion.
  ''' </summary>
  Public Sub Remove_DB_TabCodDispRow(ByVal row As _DB_TabCodDispRow)
    MyBase.Rows.Remove(row)
  End Sub

  Public Sub Add_DB_TabCodDispRow(ByVal row As _DB_TabCodDispRow)
    MyBase.Rows.Add(row)
  End Sub

  ''' <summary>
  ''' Yields the rows as Object, so callers cast each one to _DB_TabCodDispRow.
  ''' </summary>
  Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
    Return MyBase.Rows.GetEnumerator()
  End Function

  ''' <summary>
  ''' Together with GetRowType, this override makes NewRow, Clone and Merge produce
  ''' _DB_TabCodDispRow instances, which the casts in this class rely on.
  ''' </summary>
  Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
     Return New _DB_TabCodDispRow(builder)
  End Function

  Protected Overrides Function GetRowType() As System.Type
    Return GetType(_DB_TabCodDispRow)
  End Function

  ''' <summary>
  ''' Looks the row up through the KeyPrg primary key; when no row has that value, the result is
  ''' Nothing.
  ''' </summary>
  Public Function FindByKey(ByVal KeyPrg As String) As _DB_TabCodDispRow
    Return CType(MyBase.Rows.Find(New Object() {KeyPrg}), _DB_TabCodDispRow)
  End Function


#End Region

 End Class
#End Region

#Region " Classe DataRowBase per I Records "
 ''' <summary>
 ''' Typed row: each property reaches its cell through the owning table's cached DataColumn and
 ''' passes the column name to the base-class helper.
 ''' </summary>
 <DebuggerStepThrough()> Public Class _DB_TabCodDispRow
  Inherits DataRowBase
  ''' <summary>
  ''' Cached at construction, because every property goes through this table's column fields.
  ''' </summary>
  Private dtDB_TabCodDisp As _DB_TabCodDispDataTable

  Friend Sub New(ByVal rb As DataRowBuilder)
   MyBase.New(rb)
   dtDB_TabCodDisp = CType(MyBase.Table, _DB_TabCodDispDataTable)
  End Sub

  Public Property FLAG() As String
  Get
   Return GetFieldString(MyBase.Item(dtDB_TabCodDisp.FLAGColumn), dtDB_TabCodDisp.FLAGColumn.ColumnName)
  End Get
  Set
   SetField(MyBase.Item(dtDB_TabCodDisp.FLAGColumn), Value, dtDB_TabCodDisp.FLAGColumn.ColumnName)
  End Set
  End Property

  Public Property DatVar() As String
  Get
   Return GetFieldString(MyBase.Item(dtDB_TabCodDisp.DatVarColumn), dtDB_TabCodDisp.DatVarColumn.ColumnName)
  End Get
  Set
   SetField(MyBase.Item(dtDB_TabCodDisp.DatVarColumn), Value, dtDB_TabCodDisp.DatVarColumn.ColumnName)
  End Set
  End Property

  Public Property OraVar() As String
  Get
   Return GetFieldString(MyBase.Item(dtDB_TabCodDisp.OraVarColumn), dtDB_TabCodDisp.OraVarColumn.ColumnName)
  End Get
  Set
   SetField(MyBase.Item(dtDB_TabCodDisp.OraVarColumn), Value, dtDB_TabCodDisp.OraVarColumn.ColumnName)
  End Set
  End Property

  Public Property KeyPrg() As String
  Get
   Return GetFieldString(MyBase.Item(dtDB_TabCodDisp.KeyPrgColumn), dtDB_TabCodDisp.KeyPrgColumn.ColumnName)
  End Get
  Set
   SetField(MyBase.Item(dtDB_TabCodDisp.KeyPrgColumn), Value, dtDB_TabCodDisp.KeyPrgColumn.ColumnName)
  End Set
  End Property

  Public Property Descrizione() As String
  Get
   Return GetFieldString(MyBase.Item(dtDB_TabCodDisp.DescrizioneColumn), dtDB_TabCodDisp.DescrizioneColumn.ColumnName)
  End Get
  Set
   SetField(MyBase.Item(dtDB_TabCodDisp.DescrizioneColumn), Value, dtDB_TabCodDisp.DescrizioneColumn.ColumnName)
  End Set
  End Property

  Public Property CodRegione() As String
  Get
   Return GetFieldString(MyBase.Item(dtDB_TabCodDisp.CodRegioneColumn), dtDB_TabCodDisp.CodRegioneColumn.ColumnName)
  End Get
  Set
   SetField(MyBase.Item(dtDB_TabCodDisp.CodRegioneColumn), Value, dtDB_TabCodDisp.CodRegioneColumn.ColumnName)
  End Set
  End Property

  Public Property Codifica() As String
  Get
   Return GetFieldString(MyBase.Item(dtDB_TabCodDisp.CodificaColumn), dtDB_TabCodDisp.CodificaColumn.ColumnName)
  End Get
  Set
   SetField(MyBase.Item(dtDB_TabCodDisp.CodificaColumn), Value, dtDB_TabCodDisp.CodificaColumn.ColumnName)
  End Set
  End Property

  Public Property ImpCon() As String
  Get
   Return GetFieldString(MyBase.Item(dtDB_TabCodDisp.ImpConColumn), dtDB_TabCodDisp.ImpConColumn.ColumnName)
  End Get
  Set
   SetField(MyBase.Item(dtDB_TabCodDisp.ImpConColumn), Value, dtDB_TabCodDisp.ImpConColumn.ColumnName)
  End Set
  End Property

  Public Property AiutoStatoAut() As String
  Get
   Return GetFieldString(MyBase.Item(dtDB_TabCodDisp.AiutoStatoAutColumn), dtDB_TabCodDisp.AiutoStatoAutColumn.ColumnName)
  End Get
  Set
   SetField(MyBase.Item(dtDB_TabCodDisp.AiutoStatoAutColumn), Value, dtDB_TabCodDisp.AiutoStatoAutColumn.ColumnName)
  End Set
  End Property

  Public Property Regime() As String
  Get
   Return GetFieldString(MyBase.Item(dtDB_TabCodDisp.RegimeColumn), dtDB_TabCodDisp.RegimeColumn.ColumnName)
  End Get
  Set
   SetField(MyBase.Item(dtDB_TabCodDisp.RegimeColumn), Value, dtDB_TabCodDisp.RegimeColumn.ColumnName)
  End Set
  End Property

  ''' <summary>
  ''' The getter calls GetFieldDec with False; the overload below lets the caller choose that flag.
  ''' </summary>
  Public Property Aliquota() As Decimal
  Get
   Return GetFieldDec(MyBase.Item(dtDB_TabCodDisp.AliquotaColumn), dtDB_TabCodDisp.AliquotaColumn.ColumnName, False)
  End Get
  Set
   SetField(MyBase.Item(dtDB_TabCodDisp.AliquotaColumn), Value, dtDB_TabCodDisp.AliquotaColumn.ColumnName)
  End Set
  End Property
    ''' <summary>
    ''' Same column as Aliquota, read-only, with the caller's bolNegative passed on to GetFieldDec.
    ''' </summary>
    Public ReadOnly Property Aliquota(bolNegative As Boolean) As Decimal
        Get
            Return GetFieldDec(Item(dtDB_TabCodDisp.AliquotaColumn), dtDB_TabCodDisp.AliquotaColumn.ColumnName, bolNegative)
        End Get
    End Property

  Public Property Tipologia() As Int16
  Get
   Return GetFieldShort(MyBase.Item(dtDB_TabCodDisp.TipologiaColumn), dtDB_TabCodDisp.TipologiaColumn.ColumnName)
  End Get
  Set
   SetField(MyBase.Item(dtDB_TabCodDisp.TipologiaColumn), Value, dtDB_TabCodDisp.TipologiaColumn.ColumnName)
  End Set
  End Property

  Public Property Manuale() As String
  Get
   Return GetFieldString(MyBase.Item(dtDB_TabCodDisp.ManualeColumn), dtDB_TabCodDisp.ManualeColumn.ColumnName)
  End Get
  Set
   SetField(MyBase.Item(dtDB_TabCodDisp.ManualeColumn), Value, dtDB_TabCodDisp.ManualeColumn.ColumnName)
  End Set
  End Property

  Public Property DataVar() As String
  Get
   Return GetFieldString(MyBase.Item(dtDB_TabCodDisp.DataVarColumn), dtDB_TabCodDisp.DataVarColumn.ColumnName)
  End Get
  Set
   SetField(MyBase.Item(dtDB_TabCodDisp.DataVarColumn), Value, dtDB_TabCodDisp.DataVarColumn.ColumnName)
  End Set
  End Property

  ''' <summary>
  ''' On new rows the value is generated by the auto-increment column; assigning a value here
  ''' overrides it.
  ''' </summary>
  Public Property Sys_Identity() As Int32
  Get
   Return GetFieldInt(MyBase.Item(dtDB_TabCodDisp.Sys_IdentityColumn), dtDB_TabCodDisp.Sys_IdentityColumn.ColumnName)
  End Get
  Set
   SetField(MyBase.Item(dtDB_TabCodDisp.Sys_IdentityColumn), Value, dtDB_TabCodDisp.Sys_IdentityColumn.ColumnName)
  End Set
  End Property

 End Class
#End Region

End Class
