' Defines a typed ADO.NET DataSet with one table named "740_423", whose nested table and row
' classes give strongly typed access to its twenty-three columns. The parameterless constructor
' builds the table through the table's InitClass. The serialization constructor instead rebuilds
' the table from an XML schema, merges it in, and then calls InitVars so the cached table and
' column fields point at the live objects. Rows the table creates come from NewRowFromBuilder as
' _740_423Row objects, which read and write values through their table's cached column fields.
' Clone on both the DataSet and the table reruns InitVars because cached fields must be rebound
' whenever the underlying columns are new objects.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase



''' <summary>
''' Serializable lets an instance be restored through the serialization constructor below, and
''' DebuggerStepThrough makes the debugger step over this class's code.
''' </summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_423
    Inherits DataSetBase

    ''' <summary>
    ''' Cached typed reference to the table, set by InitClass or InitVars and returned by the
    ''' _740_423 property; it stays Nothing until one of them has run against a DataSet that
    ''' contains the table.
    ''' </summary>
    Private dt740_423 As _740_423DataTable

    '******************************************************************************
    ' Costruttore classe VB InnerClass
    ' Metodo di inizializzazione della classe e delle strutture utilizzate
    ' corrispondenti alle tabelle che costituiscono il DataSet
    '******************************************************************************
    Sub New()
        Call MyBase.New()
        ' InitClass both creates the table with all its columns and stores it in dt740_423, so an
        ' instance built this way needs no InitVars call.
        InitClass()
    End Sub
    ''' <summary>
    ''' Runs when a serialized ds740_423 is restored. If the "XmlSchema" entry holds text, the table
    ''' is rebuilt from that schema; otherwise the default structure from InitClass is used. Either
    ''' way, GetSerializationData then loads the serialized content into the tables that now exist.
    ''' </summary>
    Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
        ' A null entry value yields Nothing here, which selects the Else branch.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not (strSchema Is Nothing) Then
            ' A scratch DataSet parses the schema so that its table can be copied in by name
            ' before this instance is touched.
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' Only a table named exactly "740_423" is wrapped in the typed class. Its constructor
            ' takes just the table name, so at this point the typed table has no columns.
            If Not (ds.Tables("740_423") Is Nothing) Then
                Me.Tables.Add(New _740_423DataTable(ds.Tables("740_423")))
            End If
            ' The name and the constraint setting come from the schema, not from the defaults in
            ' InitClass.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add copies in the columns, and any other tables the
            ' schema declares, which is how the empty typed table receives its columns.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars must follow Merge because it looks columns up by name; before the merge
            ' they do not exist, and every cached column field would stay Nothing.
            Me.InitVars()
        Else
            ' Without a schema, the default table and columns are built exactly as in the
            ' parameterless constructor.
            Me.InitClass()
        End If
        ' Runs last so the data lands in tables that already have their columns.
        Me.GetSerializationData(info, context)
    End Sub

    '***************************************************************************
    ' Determina che le tabelle che costituiscono il DataSet 
    ' corrente sono assegnati alle variabili interne per un utilizzo semplificato
    '***************************************************************************
    Friend Sub InitVars()
        ' Looks the table up by name and casts it. The result is Nothing when no table of that
        ' name exists, and the cast throws if a table of that name is not a _740_423DataTable.
        dt740_423 = CType(MyBase.Tables("740_423"), _740_423DataTable)
        ' The guard lets a DataSet without the table keep a Nothing field instead of failing;
        ' otherwise the table's own InitVars rebinds its column fields.
        If Not dt740_423 Is Nothing Then
            dt740_423.InitVars()
        End If
    End Sub

    '*****************************************************************************************
    ' Inizializza le proprietà della DataSet corrente e genera automaticamente la struttura 
    ' delle tabelle utilizzate.
    '*****************************************************************************************
    Private Sub InitClass()
        ' EnforceConstraints True means the four-column key defined in the table's InitClass is
        ' checked whenever rows are added or their key values change.
        Me.DataSetName = "ds740_423"
        Me.EnforceConstraints = True

        ' The table constructor runs the table's InitClass, so the columns and the key constraint
        ' exist before the table joins the DataSet.
        dt740_423 = New _740_423DataTable()
        MyBase.Tables.Add(dt740_423)
    End Sub

    '**************************************************************************
    ' Serializza il dataSet corrente inserendo uno schema XML
    ' in modo da consentire una corretta lettura dello stesso
    '**************************************************************************
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' The typed class creates its own table in InitClass, so the Tables collection is reported
        ' as not needing to be persisted.
        Return False
    End Function
    ''' <summary>
    ''' Relations follow the same rule; this DataSet defines none.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    '******************************************************************************
    ' Restituisce la tabella del DataSet corrispondente al tipo indicato.
    '******************************************************************************
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        ' Compares exact runtime types, so a table whose class derives from objtype does not
        ' match, and the first match in collection order wins. For example,
        ' GetType(_740_423DataTable) returns the table held in dt740_423, while a type with no
        ' table falls through to Nothing.
        For Each dt As DataTable In MyBase.Tables
            If dt.GetType Is objtype Then
                Return dt
            End If
        Next
        Return Nothing
    End Function

    '**********************
    ' Accesso alle tabelle
    '**********************
    Public ReadOnly Property _740_423() As _740_423DataTable
        Get
            ' Returns the cached field rather than looking the table up by name, so it reflects
            ' the last InitClass or InitVars call.
            Return Me.dt740_423
        End Get
    End Property

    '*************************************************************
    ' Determina il DataSet corrente con il metodo heredato Clone
    ' inizializzando le variabili per l'utilizzo corretto delle tabelle
    '*************************************************************
    Overrides Function Clone() As DataSet
        ' DataSet.Clone copies the structure without any rows. The new instance's cached field
        ' must then be pointed at its own table, which InitVars does by name.
        Dim cln As ds740_423 = CType(MyBase.Clone(), ds740_423)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' DebuggerStepThrough applies to the table class too. Implementing IEnumerable lets the table
    ''' itself be used in For Each over its rows.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_423DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column references used by the column properties and, through them, by every row
        ''' accessor. InitClass creates them, and InitVars rebinds them by name after a merge or
        ''' clone.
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
        ''' Used by the DataSet's InitClass. It builds every column through InitClass, then sets the
        ''' base-class properties to fixed values for this table.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_423")
            Call InitClass()
            ' The same fixed values are assigned in both constructors, so a table rebuilt from a
            ' schema carries the same settings as one built from scratch.
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub
        ''' <summary>
        ''' Used only while a schema is being restored. Only the name is taken from table and no
        ''' columns are created here, so the caller must merge the columns in and then call
        ''' InitVars.
        ''' </summary>
        Friend Sub New(table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        '************************************************************************************
        ' Determina le Colonne che Costituiscono la Tabella internamente
        ' Inizializza gli indici per riferimento alle colonne della tabella corrente
        '************************************************************************************
        Friend Sub InitVars()
            ' DataColumnCollection returns Nothing for a name it does not hold, so a column
            ' missing from a restored schema leaves its field Nothing, and the matching row
            ' property then fails when used.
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

        Private Sub InitClass()
            ' Every text column gets a MaxLength, and ADO.NET throws when a longer string is
            ' assigned. Values must fit these widths, for example at most 6 characters for DatVar
            ' and 4 for OraVar.
            Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcKeyDic = New DataColumn("KeyDic", GetType(String), Nothing, MappingType.Element)
            Me.dcKeyDic.MaxLength = 4
            ' The "PK" extended property is metadata that ADO.NET does not act on. It marks
            ' KeyDic, KeyRagSoc, KeyCodFis, KeyCodAnag and Scaricata, while the constraint at the
            ' end of this method decides which columns form the table's actual key.
            Me.dcKeyDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcKeyDic)
            Me.dcKeyRagSoc = New DataColumn("KeyRagSoc", GetType(String), Nothing, MappingType.Element)
            Me.dcKeyRagSoc.MaxLength = 40
            Me.dcKeyRagSoc.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcKeyRagSoc)
            Me.dcKeyCodFis = New DataColumn("KeyCodFis", GetType(String), Nothing, MappingType.Element)
            ' KeyCodFis accepts up to 17 characters, so a 16-character value fits and an
            ' 18-character one is rejected.
            Me.dcKeyCodFis.MaxLength = 17
            Me.dcKeyCodFis.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcKeyCodFis)
            Me.dcKeyCodAnag = New DataColumn("KeyCodAnag", GetType(String), Nothing, MappingType.Element)
            Me.dcKeyCodAnag.MaxLength = 12
            Me.dcKeyCodAnag.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcKeyCodAnag)
            Me.dcCompilata = New DataColumn("Compilata", GetType(String), Nothing, MappingType.Element)
            Me.dcCompilata.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompilata)
            Me.dcChiusa = New DataColumn("Chiusa", GetType(String), Nothing, MappingType.Element)
            Me.dcChiusa.MaxLength = 1
            MyBase.Columns.Add(Me.dcChiusa)
            Me.dcStampata = New DataColumn("Stampata", GetType(String), Nothing, MappingType.Element)
            Me.dcStampata.MaxLength = 1
            MyBase.Columns.Add(Me.dcStampata)
            Me.dcScaricata = New DataColumn("Scaricata", GetType(String), Nothing, MappingType.Element)
            Me.dcScaricata.MaxLength = 1
            ' Scaricata is both flagged as PK and part of the unique constraint, so every row
            ' added must hold a value here.
            Me.dcScaricata.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcScaricata)
            Me.dcInviata = New DataColumn("Inviata", GetType(String), Nothing, MappingType.Element)
            Me.dcInviata.MaxLength = 1
            MyBase.Columns.Add(Me.dcInviata)
            Me.dcAccolta = New DataColumn("Accolta", GetType(String), Nothing, MappingType.Element)
            Me.dcAccolta.MaxLength = 1
            MyBase.Columns.Add(Me.dcAccolta)
            Me.dcScartata = New DataColumn("Scartata", GetType(String), Nothing, MappingType.Element)
            Me.dcScartata.MaxLength = 1
            MyBase.Columns.Add(Me.dcScartata)
            ' TipoDich, StatoMessaggiRedd and StatoTelDich are Short columns with no MaxLength.
            ' Their values must stay within -32768 to 32767.
            Me.dcTipoDich = New DataColumn("TipoDich", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcTipoDich)
            Me.dcNoPresDich = New DataColumn("NoPresDich", GetType(String), Nothing, MappingType.Element)
            Me.dcNoPresDich.MaxLength = 1
            MyBase.Columns.Add(Me.dcNoPresDich)
            Me.dcSimulazione = New DataColumn("Simulazione", GetType(String), Nothing, MappingType.Element)
            Me.dcSimulazione.MaxLength = 1
            MyBase.Columns.Add(Me.dcSimulazione)
            Me.dcStatoMessaggiRedd = New DataColumn("StatoMessaggiRedd", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiRedd)
            Me.dcStatoTelDich = New DataColumn("StatoTelDich", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoTelDich)
            ' Sys_Identity is numbered automatically: with seed 1 and step 1, the first new row
            ' gets 1, the next 2, and so on. AllowDBNull False means it can never be cleared to
            ' DBNull.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Int32), Nothing, MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            ' Sys_ProcessId and Sys_UserNumber have no default and no automatic value, yet both
            ' belong to the key below, so callers must set them before adding a row.
            Me.dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(Int32), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_ProcessId)
            Me.dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(Int32), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_UserNumber)
            ' The final True makes this the table's primary key, in the order KeyDic, Scaricata,
            ' Sys_ProcessId, Sys_UserNumber, which is the order FindByKey passes its values. While
            ' EnforceConstraints is True, two rows sharing all four values are rejected; changing
            ' only Sys_UserNumber makes them distinct. Becoming the primary key also makes these
            ' four columns refuse DBNull.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_423", New DataColumn() {Me.dcKeyDic, Me.dcScaricata, Me.dcSys_ProcessId, Me.dcSys_UserNumber}, True))
        End Sub

        '***********************************************************
        ' Accesso Colonne della tabella
        '***********************************************************
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' Each column property returns the cached field, so it is Nothing until InitClass
                ' or InitVars has bound it.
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
        Public ReadOnly Property KeyDicColumn() As DataColumn
            Get
                Return dcKeyDic
            End Get
        End Property
        Public ReadOnly Property KeyRagSocColumn() As DataColumn
            Get
                Return dcKeyRagSoc
            End Get
        End Property
        Public ReadOnly Property KeyCodFisColumn() As DataColumn
            Get
                Return dcKeyCodFis
            End Get
        End Property
        Public ReadOnly Property KeyCodAnagColumn() As DataColumn
            Get
                Return dcKeyCodAnag
            End Get
        End Property
        Public ReadOnly Property CompilataColumn() As DataColumn
            Get
                Return dcCompilata
            End Get
        End Property
        Public ReadOnly Property ChiusaColumn() As DataColumn
            Get
                Return dcChiusa
            End Get
        End Property
        Public ReadOnly Property StampataColumn() As DataColumn
            Get
                Return dcStampata
            End Get
        End Property
        Public ReadOnly Property ScaricataColumn() As DataColumn
            Get
                Return dcScaricata
            End Get
        End Property
        Public ReadOnly Property InviataColumn() As DataColumn
            Get
                Return dcInviata
            End Get
        End Property
        Public ReadOnly Property AccoltaColumn() As DataColumn
            Get
                Return dcAccolta
            End Get
        End Property
        Public ReadOnly Property ScartataColumn() As DataColumn
            Get
                Return dcScartata
            End Get
        End Property
        Public ReadOnly Property TipoDichColumn() As DataColumn
            Get
                Return dcTipoDich
            End Get
        End Property
        Public ReadOnly Property NoPresDichColumn() As DataColumn
            Get
                Return dcNoPresDich
            End Get
        End Property
        Public ReadOnly Property SimulazioneColumn() As DataColumn
            Get
                Return dcSimulazione
            End Get
        End Property
        Public ReadOnly Property StatoMessaggiReddColumn() As DataColumn
            Get
                Return dcStatoMessaggiRedd
            End Get
        End Property
        Public ReadOnly Property StatoTelDichColumn() As DataColumn
            Get
                Return dcStatoTelDich
            End Get
        End Property
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                ' This auto-numbered column is not part of the key that FindByKey searches on.
                Return dcSys_Identity
            End Get
        End Property
        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                Return dcSys_ProcessId
            End Get
        End Property
        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                Return dcSys_UserNumber
            End Get
        End Property

        '*************************
        ' Accesso righe della tabella
        '*************************
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the collection, including rows marked Deleted whose changes
                ' are not yet accepted.
                Return MyBase.Rows.Count
            End Get
        End Property
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_423Row
            Get
                ' Indexes the Rows collection by position, so an index outside 0 to Count-1
                ' throws. The cast holds because NewRowFromBuilder builds each row as a
                ' _740_423Row.
                Return CType(Rows(index), _740_423Row)
            End Get
        End Property

        '*********************************************************
        ' Metodo Clone ridefinito per determinare il corretto riferimento
        '*********************************************************
        Public Overrides Function Clone() As DataTable
            ' DataTable.Clone yields an empty copy of this typed class. InitVars then points the
            ' copy's column fields at the columns the copy actually holds.
            Dim cln As _740_423DataTable = CType(MyBase.Clone(), _740_423DataTable)
            cln.InitVars()
            Return cln
        End Function
        '********************************************************
        ' Metodo che determina la creazione di una nuova riga
        '**************************************************************
        Public Function New_740_423Row() As _740_423Row
            ' NewRow goes through NewRowFromBuilder, so the cast holds. The row is detached, with
            ' Sys_Identity already numbered, until Add_740_423Row puts it in the table.
            Return CType(MyBase.NewRow(), _740_423Row)
        End Function
        '***********************************************************************************
        ' Metodo che consende di eliminare una riga passata come parametro alla funzione
        '***********************************************************************************
        Public Sub Remove_740_423Row(ByVal row As _740_423Row)
            ' Rows.Remove takes the row out of the collection entirely rather than marking it
            ' Deleted, so no pending deletion remains for a later update.
            MyBase.Rows.Remove(row)
        End Sub
        '*******************************************
        ' metodo che consente di aggiungere una riga
        '*******************************************
        Public Sub Add_740_423Row(ByVal row As _740_423Row)
            ' Adding checks MaxLength, AllowDBNull and the four-column key. A duplicate or missing
            ' key value throws here, and the row stays detached.
            MyBase.Rows.Add(row)
        End Sub
        '***********************************************
        ' Metodo che determina un enumeratore per una riga
        '***********************************************
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the same Rows collection, so For Each over the table yields _740_423Row
            ' objects; the collection must not change during the loop.
            Return MyBase.Rows.GetEnumerator()
        End Function

        '******************************************************************
        ' Metodo che consente di inizializzare una nuova riga
        '******************************************************************
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' ADO.NET calls this for each row it creates for the table, which makes the casts in
            ' Item, New_740_423Row and FindByKey valid.
            Return New _740_423Row(builder)
        End Function
        '*******************************************************************
        ' Metodo che consente di determinare il tipo di riga
        '*******************************************************************
        Protected Overrides Function GetRowType() As System.Type
            ' Tells ADO.NET which row class to use when it builds typed row arrays for this table.
            Return GetType(_740_423Row)
        End Function

        '******************************************************************************
        ' Metodo che consente di accedere ad una riga attraverso chiave primaria
        '******************************************************************************
        Public Function FindByKey(ByVal KeyDic As String, ByVal Scaricata As String, ByVal Sys_ProcessId As Int32, ByVal Sys_UserNumber As Int32) As _740_423Row
            ' Rows.Find needs the primary key set by InitClass's constraint and matches values by
            ' position, so the four arguments must follow the key order. It returns Nothing when
            ' no row matches, and it throws if the table has no primary key, as can happen with a
            ' restored schema that lacks it.
            Return CType(Rows.Find(New Object() {KeyDic, Scaricata, Sys_ProcessId, Sys_UserNumber}), _740_423Row)
        End Function
    End Class

    ''' <summary>
    ''' Rows of this class are built only by the table's NewRowFromBuilder, through the Friend
    ''' constructor.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_423Row
        Inherits DataRowBase

        ''' <summary>
        ''' Typed reference to the owning table, taken once in the constructor so that each property
        ''' can reach its column field directly.
        ''' </summary>
        Private dt740_423 As _740_423DataTable

        '***********************************************************************
        ' Costruttore della classe che determina la tabella corrente
        '***********************************************************************
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The builder has already set Table, so the cast to the typed table is valid for rows
            ' created through NewRowFromBuilder.
            Me.dt740_423 = CType(Me.Table, _740_423DataTable)
        End Sub

        '*****************************************
        ' Accesso ai valori delle colonne che costituiscono la riga
        '*****************************************
        Public Property FLAG() As String
            Get
                ' Each accessor fetches the column from the table and reads the current value with
                ' the row indexer. It then passes that value and the column name to a base-class
                ' helper, GetFieldString for text columns.
                Dim coldata As DataColumn
                coldata = Me.dt740_423.FLAGColumn
                Return Me.GetFieldString(Me(coldata), Me.dt740_423.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Setters pass the current value, the new value and the column name to SetField,
                ' which leaves the write and any conversion to the base class. MaxLength still
                ' limits what is stored, one character for FLAG.
                Dim coldata As DataColumn
                coldata = Me.dt740_423.FLAGColumn
                Me.SetField(Me(coldata), Value, Me.dt740_423.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Dim coldata As DataColumn
                coldata = Me.dt740_423.DatVarColumn
                Return Me.GetFieldString(Me(coldata), Me.dt740_423.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim coldata As DataColumn
                coldata = Me.dt740_423.DatVarColumn
                Me.SetField(Me(coldata), Value, Me.dt740_423.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Dim coldata As DataColumn
                coldata = Me.dt740_423.OraVarColumn
                Return Me.GetFieldString(Me(coldata), Me.dt740_423.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim coldata As DataColumn
                coldata = Me.dt740_423.OraVarColumn
                Me.SetField(Me(coldata), Value, Me.dt740_423.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Dim coldata As DataColumn
                coldata = Me.dt740_423.FlagEditColumn
                Return Me.GetFieldString(Me(coldata), Me.dt740_423.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim coldata As DataColumn
                coldata = Me.dt740_423.FlagEditColumn
                Me.SetField(Me(coldata), Value, Me.dt740_423.FlagEditColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' KeyDic is the first value of the primary key. Changing it on a row already in the table
        ''' is checked against the other rows and fails on a duplicate.
        ''' </summary>
        Public Property KeyDic() As String
            Get
                Dim coldata As DataColumn
                coldata = Me.dt740_423.KeyDicColumn
                Return Me.GetFieldString(Me(coldata), Me.dt740_423.KeyDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim coldata As DataColumn
                coldata = Me.dt740_423.KeyDicColumn
                Me.SetField(Me(coldata), Value, Me.dt740_423.KeyDicColumn.ColumnName)
            End Set
        End Property
        Public Property KeyRagSoc() As String
            Get
                Dim coldata As DataColumn
                coldata = Me.dt740_423.KeyRagSocColumn
                Return Me.GetFieldString(Me(coldata), Me.dt740_423.KeyRagSocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim coldata As DataColumn
                coldata = Me.dt740_423.KeyRagSocColumn
                Me.SetField(Me(coldata), Value, Me.dt740_423.KeyRagSocColumn.ColumnName)
            End Set
        End Property
        Public Property KeyCodFis() As String
            Get
                Dim coldata As DataColumn
                coldata = Me.dt740_423.KeyCodFisColumn
                Return Me.GetFieldString(Me(coldata), Me.dt740_423.KeyCodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim coldata As DataColumn
                coldata = Me.dt740_423.KeyCodFisColumn
                Me.SetField(Me(coldata), Value, Me.dt740_423.KeyCodFisColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' KeyCodAnag carries the PK flag but is not in the table's key, so two rows may share it.
        ''' </summary>
        Public Property KeyCodAnag() As String
            Get
                Dim coldata As DataColumn
                coldata = Me.dt740_423.KeyCodAnagColumn
                Return Me.GetFieldString(Me(coldata), Me.dt740_423.KeyCodAnagColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim coldata As DataColumn
                coldata = Me.dt740_423.KeyCodAnagColumn
                Me.SetField(Me(coldata), Value, Me.dt740_423.KeyCodAnagColumn.ColumnName)
            End Set
        End Property
        Public Property Compilata() As String
            Get
                Dim coldata As DataColumn
                coldata = Me.dt740_423.CompilataColumn
                Return Me.GetFieldString(Me(coldata), Me.dt740_423.CompilataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim coldata As DataColumn
                coldata = Me.dt740_423.CompilataColumn
                Me.SetField(Me(coldata), Value, Me.dt740_423.CompilataColumn.ColumnName)
            End Set
        End Property
        Public Property Chiusa() As String
            Get
                Dim coldata As DataColumn
                coldata = Me.dt740_423.ChiusaColumn
                Return Me.GetFieldString(Me(coldata), Me.dt740_423.ChiusaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim coldata As DataColumn
                coldata = Me.dt740_423.ChiusaColumn
                Me.SetField(Me(coldata), Value, Me.dt740_423.ChiusaColumn.ColumnName)
            End Set
        End Property
        Public Property Stampata() As String
            Get
                Dim coldata As DataColumn
                coldata = Me.dt740_423.StampataColumn
                Return Me.GetFieldString(Me(coldata), Me.dt740_423.StampataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim coldata As DataColumn
                coldata = Me.dt740_423.StampataColumn
                Me.SetField(Me(coldata), Value, Me.dt740_423.StampataColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Scaricata belongs to the primary key, so setting it can collide with another row that
        ''' holds the same other three key values.
        ''' </summary>
        Public Property Scaricata() As String
            Get
                Dim coldata As DataColumn
                coldata = Me.dt740_423.ScaricataColumn
                Return Me.GetFieldString(Me(coldata), Me.dt740_423.ScaricataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim coldata As DataColumn
                coldata = Me.dt740_423.ScaricataColumn
                Me.SetField(Me(coldata), Value, Me.dt740_423.ScaricataColumn.ColumnName)
            End Set
        End Property
        Public Property Inviata() As String
            Get
                Dim coldata As DataColumn
                coldata = Me.dt740_423.InviataColumn
                Return Me.GetFieldString(Me(coldata), Me.dt740_423.InviataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim coldata As DataColumn
                coldata = Me.dt740_423.InviataColumn
                Me.SetField(Me(coldata), Value, Me.dt740_423.InviataColumn.ColumnName)
            End Set
        End Property
        Public Property Accolta() As String
            Get
                Dim coldata As DataColumn
                coldata = Me.dt740_423.AccoltaColumn
                Return Me.GetFieldString(Me(coldata), Me.dt740_423.AccoltaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim coldata As DataColumn
                coldata = Me.dt740_423.AccoltaColumn
                Me.SetField(Me(coldata), Value, Me.dt740_423.AccoltaColumn.ColumnName)
            End Set
        End Property
        Public Property Scartata() As String
            Get
                Dim coldata As DataColumn
                coldata = Me.dt740_423.ScartataColumn
                Return Me.GetFieldString(Me(coldata), Me.dt740_423.ScartataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim coldata As DataColumn
                coldata = Me.dt740_423.ScartataColumn
                Me.SetField(Me(coldata), Value, Me.dt740_423.ScartataColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' TipoDich maps to a Short column and reads through GetFieldShort, unlike the
        ''' string-backed properties around it.
        ''' </summary>
        Public Property TipoDich() As Short
            Get
                Dim coldata As DataColumn
                coldata = Me.dt740_423.TipoDichColumn
                Return Me.GetFieldShort(Me(coldata), Me.dt740_423.TipoDichColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Dim coldata As DataColumn
                coldata = Me.dt740_423.TipoDichColumn
                Me.SetField(Me(coldata), Value, Me.dt740_423.TipoDichColumn.ColumnName)
            End Set
        End Property
        Public Property NoPresDich() As String
            Get
                Dim coldata As DataColumn
                coldata = Me.dt740_423.NoPresDichColumn
                Return Me.GetFieldString(Me(coldata), Me.dt740_423.NoPresDichColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim coldata As DataColumn
                coldata = Me.dt740_423.NoPresDichColumn
                Me.SetField(Me(coldata), Value, Me.dt740_423.NoPresDichColumn.ColumnName)
            End Set
        End Property
        Public Property Simulazione() As String
            Get
                Dim coldata As DataColumn
                coldata = Me.dt740_423.SimulazioneColumn
                Return Me.GetFieldString(Me(coldata), Me.dt740_423.SimulazioneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Dim coldata As DataColumn
                coldata = Me.dt740_423.SimulazioneColumn
                Me.SetField(Me(coldata), Value, Me.dt740_423.SimulazioneColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like TipoDich, this Short property reads through GetFieldShort and writes a Short
        ''' through SetField.
        ''' </summary>
        Public Property StatoMessaggiRedd() As Short
            Get
                Dim coldata As DataColumn
                coldata = Me.dt740_423.StatoMessaggiReddColumn
                Return Me.GetFieldShort(Me(coldata), Me.dt740_423.StatoMessaggiReddColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Dim coldata As DataColumn
                coldata = Me.dt740_423.StatoMessaggiReddColumn
                Me.SetField(Me(coldata), Value, Me.dt740_423.StatoMessaggiReddColumn.ColumnName)
            End Set
        End Property
        Public Property StatoTelDich() As Short
            Get
                Dim coldata As DataColumn
                coldata = Me.dt740_423.StatoTelDichColumn
                Return Me.GetFieldShort(Me(coldata), Me.dt740_423.StatoTelDichColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Dim coldata As DataColumn
                coldata = Me.dt740_423.StatoTelDichColumn
                Me.SetField(Me(coldata), Value, Me.dt740_423.StatoTelDichColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sys_Identity is numbered automatically on new rows, but this setter can overwrite it.
        ''' The column is not in the unique key, so the table does not reject duplicate values here.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Dim coldata As DataColumn
                coldata = Me.dt740_423.Sys_IdentityColumn
                Return Me.GetFieldInt(Me(coldata), Me.dt740_423.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                Dim coldata As DataColumn
                coldata = Me.dt740_423.Sys_IdentityColumn
                Me.SetField(Me(coldata), Value, Me.dt740_423.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sys_ProcessId and Sys_UserNumber read through GetFieldInt and supply the last two values
        ''' FindByKey expects.
        ''' </summary>
        Public Property Sys_ProcessId() As Int32
            Get
                Dim coldata As DataColumn
                coldata = Me.dt740_423.Sys_ProcessIdColumn
                Return Me.GetFieldInt(Me(coldata), Me.dt740_423.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                Dim coldata As DataColumn
                coldata = Me.dt740_423.Sys_ProcessIdColumn
                Me.SetField(Me(coldata), Value, Me.dt740_423.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sys_UserNumber must be set before the row is added, because key columns refuse DBNull.
        ''' </summary>
        Public Property Sys_UserNumber() As Int32
            Get
                Dim coldata As DataColumn
                coldata = Me.dt740_423.Sys_UserNumberColumn
                Return Me.GetFieldInt(Me(coldata), Me.dt740_423.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                Dim coldata As DataColumn
                coldata = Me.dt740_423.Sys_UserNumberColumn
                Me.SetField(Me(coldata), Value, Me.dt740_423.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
