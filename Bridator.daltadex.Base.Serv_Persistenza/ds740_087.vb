' Defines a typed DataSet holding one table named "740_087", with its typed DataTable and DataRow
' classes. A new dataset builds the table and its fifteen columns from code through InitClass. A
' deserialized one rebuilds the table from the serialized XmlSchema by merge and then calls
' InitVars to bind the cached column fields by name. The table sets column lengths, nullability,
' an auto-increment Sys_Identity and a five-column primary key. Each row property reads or writes
' its cell through base-class helpers, reached through the cached column objects. Any path that
' creates the table without InitClass, such as deserialization or Clone, must be followed by
' InitVars, otherwise the column fields stay Nothing and the row accessors fail.
Imports System.Runtime.Serialization
Imports System.IO
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Xml


''' <summary>
''' Serializable together with the protected constructor that takes SerializationInfo, so an
''' instance can be rebuilt from its XmlSchema entry and serialized data; DebuggerStepThrough makes
''' the debugger step over this code.
''' </summary>
<Serializable(),
 System.Diagnostics.DebuggerStepThrough()>
Public Class ds740_087
    Inherits DataSetBase


    ''' <summary>
    ''' Cached reference to the single typed table; set by InitClass for new instances and by
    ''' InitVars after deserialization or Clone, and returned by the _740_087 property.
    ''' </summary>
    Private dt740_087 As _740_087DataTable

    ''' <summary>
    ''' Normal construction path: the base DataSet starts empty and InitClass then builds the table
    ''' and its columns from code.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub


    ''' <summary>
    ''' When an XmlSchema entry is present, the schema is loaded into a temporary DataSet, an empty
    ''' typed table with the same name is added, and Merge with MissingSchemaAction.Add copies the
    ''' missing columns into it. Without a schema, the table is built from code as in the public
    ''' constructor.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
            ' The typed table is added only if the schema names "740_087"; otherwise InitVars
            ' finds no such table and dt740_087 stays Nothing.
            If Not (ds.Tables("740_087") Is Nothing) Then
                ' The table constructor that takes a DataTable copies only the name, so this table
                ' has no columns until the Merge below supplies them.
                Me.Tables.Add(New _740_087DataTable(ds.Tables("740_087")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow the Merge, because the column lookups by name only succeed once the
            ' merged columns exist.
            InitVars()
        Else
            InitClass()
        End If
        ' Runs last so that the serialized content is read into tables already shaped by the
        ' schema above.
        MyBase.GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' If a table with that name exists but is not a _740_087DataTable, the cast throws; if none
    ''' exists, the field becomes Nothing and the column binding is skipped.
    ''' </summary>
    Friend Sub InitVars()
        dt740_087 = CType(Me.Tables("740_087"), _740_087DataTable)
        If Not (dt740_087 Is Nothing) Then
            dt740_087.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Names the dataset, turns constraint checking on so the table's unique key is enforced when
    ''' rows are added, and adds one freshly built typed table.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_087"
        Me.EnforceConstraints = True

        dt740_087 = New _740_087DataTable()
        Me.Tables.Add(dt740_087)
    End Sub
    ''' <summary>
    ''' Non modificare questo metodo.
    ''' Serve come helper per il designer
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps the Tables collection out of designer serialization; the
        ' constructors rebuild it.
        Return False
    End Function
    ''' <summary>
    ''' Non modificare questo metodo.
    ''' Serve come helper per il designer
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Restituisce la tabella associata al tipo passato come parametro, NULLO se il tipo passato non è presente nel dataset
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        ' Returns the first table whose runtime type equals objtype exactly; a subclass of objtype
        ' does not match, and a Nothing objtype never matches, so the result is Nothing.
        Dim tb As DataTable
        For Each tb In Me.Tables
            If Equals(tb.GetType, objtype) Then
                Return CType(tb, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    'Uso Shadow per stare tranquillo che il programmatore che incontra una tabella che
    'abbia nome uguale ad una già definita, la veda comparire fra gli elementi, ma non la dovrebbe
    'notare come ereditata.
    Public Shadows ReadOnly Property _740_087() As _740_087DataTable
        Get
            ' Nothing when the dataset was deserialized from a schema that lacks the table.
            Return dt740_087
        End Get
    End Property

    ''' <summary>
    ''' The base Clone returns a new instance with its own copied table, so InitVars points the
    ''' clone's field at that table rather than at this instance's table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds740_087 = CType(MyBase.Clone, ds740_087)
        cln.InitVars()
        Return cln
    End Function


#Region "Tabella 740_087"
    ''' <summary>
    ''' Typed table with fifteen columns whose DataColumn objects are cached in fields for the row
    ''' accessors; it implements IEnumerable so callers can use For Each over its rows.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _740_087DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
#Region "Dichiarazione Colonne Datatable"
        ''' <summary>
        ''' InitClass creates these fields; InitVars re-binds them by name when the table was built
        ''' by another route.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalcolo As DataColumn
        Private dcCS As DataColumn
        Private dcRedCS As DataColumn
        Private dcSpeCS As DataColumn
        Private dcCodiceCIN As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
#End Region

#Region "Codice Utilizzato in fase di Inizializzazione del Datatable"
        ''' <summary>
        ''' Builds the table from code under the name "740_087", the name the dataset and InitVars
        ''' look it up by; the settings after InitClass are repeated identically in the other
        ''' constructor.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_087")
            InitClass()
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"



        End Sub
        ''' <summary>
        ''' Used during deserialization: it takes only the given table's name and does not call
        ''' InitClass, so the columns come later from the dataset's Merge and the fields from
        ''' InitVars.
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
        ''' A name with no matching column yields Nothing, and every row accessor for that column
        ''' then fails.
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
            dcCS = MyBase.Columns("CS")
            dcRedCS = MyBase.Columns("RedCS")
            dcSpeCS = MyBase.Columns("SpeCS")
            dcCodiceCIN = MyBase.Columns("CodiceCIN")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")

        End Sub

        ''' <summary>
        ''' Creates the columns in a fixed order and sets MaxLength on each String column; ADO.NET
        ''' rejects a longer value when it is set, so "AB" cannot be stored in FLAG, whose limit is
        ''' 1.
        ''' </summary>
        Private Sub InitClass()
            'Tipo ch
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            'Tipo Da
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            'Tipo Or
            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            'Tipo ch
            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            'Tipo ch
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' Tags the three Chiave columns with a "PK" extended property; the key that Rows.Find
            ' uses and that Add enforces is the unique constraint built at the end, which also
            ' includes Sys_NumArc and Sys_Identity.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)
            'Tipo ch
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)
            'Tipo ch
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            'Tipo fl
            dcCalcolo = New DataColumn("Calcolo", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalcolo)
            'Tipo Sc
            dcCS = New DataColumn("CS", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCS)
            ' RedCS and SpeCS are Long while Calcolo and CS are Short, matching the Long and Short
            ' helpers used by the row properties.
            dcRedCS = New DataColumn("RedCS", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRedCS)
            dcSpeCS = New DataColumn("SpeCS", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSpeCS)
            'Tipo cc
            dcCodiceCIN = New DataColumn("CodiceCIN", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodiceCIN.MaxLength = 18
            MyBase.Columns.Add(dcCodiceCIN)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            ' Filled automatically on each new row, starting at 1 and rising by 1, so three rows
            ' created in turn get 1, 2 and 3 unless a value is set by hand.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            ' No default value and nulls are not allowed, so a row added without setting
            ' Sys_NumDic makes Add_740_087Row throw.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            ' Passing True makes this the table's primary key, so ADO.NET also disallows nulls in
            ' all five columns. Two rows with the same three Chiave codes, Sys_NumArc and
            ' Sys_Identity cannot both be present.
            Dim uc As New UniqueConstraint("Uqc740_087", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True)
            MyBase.Constraints.Add(uc)

        End Sub
#End Region

#Region "Proprieta Delle Colonne del DataTable"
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

        Public ReadOnly Property CSColumn() As DataColumn
            Get
                Return dcCS
            End Get
        End Property

        Public ReadOnly Property RedCSColumn() As DataColumn
            Get
                Return dcRedCS
            End Get
        End Property

        Public ReadOnly Property SpeCSColumn() As DataColumn
            Get
                Return dcSpeCS
            End Get
        End Property

        Public ReadOnly Property CodiceCINColumn() As DataColumn
            Get
                Return dcCodiceCIN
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
        ''' Numero di righe memorizzate.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows that are marked Deleted but not yet accepted are still counted.
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        '''  Proprieta che dato l'indice in input restituisce il puntatore alla corrispondente riga della tabella.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_087Row
            Get
                ' The cast holds because NewRowFromBuilder makes this table's rows _740_087Row
                ' instances; an index outside 0 to Count - 1 throws.
                Return CType(MyBase.Rows(index), _740_087Row)
            End Get
        End Property


        ''' <summary>
        ''' Crea una copia con la stessa struttura del DataTable corrente.
        ''' I dati contenuti non verranno copiati.
        ''' </summary>
        ''' <returns>DataTable</returns>
        ''' <remarks>Può essere riutilizzato per creare nuove righe, oppure passato in un DataReader per popolare il DataTable</remarks>
        Public Overrides Function Clone() As System.Data.DataTable
            ' The copy has its own columns, so InitVars re-binds its fields to them instead of to
            ' this table's columns.
            Dim cln As _740_087DataTable = CType(MyBase.Clone, _740_087DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        '''  Funzione che puo essere usata per creare una nuova riga della tabella.
        ''' </summary>
        Public Function New_740_087Row() As _740_087Row
            ' The row stays detached until Add_740_087Row and already carries the next
            ' Sys_Identity; its key columns and Sys_NumDic must be filled before it is added.
            Return CType(MyBase.NewRow, _740_087Row)
        End Function

        ''' <summary>
        ''' Cancella la riga puntata dal parametro di input
        ''' </summary>
        ''' <param name="row">Riga da cancellare</param>
        Public Sub Remove_740_087Row(ByVal row As _740_087Row)
            ' Rows.Remove drops the row completely rather than marking it Deleted, so no pending
            ' deletion stays in the table.
            MyBase.Rows.Remove(row)
        End Sub


        ''' <summary>
        ''' Esegue l'aggiunta della riga dati passata
        ''' </summary>
        ''' <param name="row">DataRow da aggiungere</param>
        ''' <remarks>
        ''' Il metodo lancerà un'eccezione qualora la riga nn rispetti i vincoli
        ''' presenti nel DataTable.
        ''' </remarks>
        Public Sub Add_740_087Row(ByVal row As _740_087Row)
            ' A duplicate of the five key values, or a null in a key column or in Sys_NumDic,
            ' throws here and leaves the table unchanged.
            MyBase.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Ritorna il numeratore della collezione su tutte le righe presenti nel datatable
        ''' NB la buona norma di programmazione definisce di usare questo oggetto esclusivamente
        ''' per “leggere” le righe non per modificarne il valore (per le modifiche usare i parametri di modifica).
        '''  </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Yields rows typed as Object, each castable to _740_087Row; adding or removing rows
            ' during the loop makes the enumerator fail.
            Return MyBase.Rows.GetEnumerator
        End Function

        ''' <summary>
        '''Funzione “overridable” che permette di creare tramite le classi derivate in modo automatico gli oggetti specializzati Row che poi
        ''' verranno ritornati in tutte le “collection” specializzate Tabella (New_TableRow).
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Called by NewRow and when rows are loaded; this is what makes the casts in Item and
            ' FindByKey hold.
            Return New _740_087Row(builder)
        End Function

        ''' <summary>
        '''Funzione “overridable” che permette di identificare per ogni classe erede la tipologia della classe specializzata delle righe per questo
        ''' specifico DataTable (TableRow Type)
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_087Row)
        End Function

        ''' <remarks>Accede tramite la chiave primaria della tabella.</remarks>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _740_087Row
            ' The values must follow the constraint's column order: ChiavePadreDic,
            ' ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity. Returns Nothing when no
            ' row matches.
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_087Row)
        End Function
#End Region
    End Class

#End Region

#Region "Tabella _740_087Row"
    ''' <summary>
    ''' Classe specializzata  Row per la tabella _740_087 
    ''' del database 
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _740_087Row
        Inherits DataRowBase
        ''' <summary>
        ''' Set once from the owning table when the row is built; every accessor reaches its column
        ''' objects through it.
        ''' </summary>
        Private dt740_087 As _740_087DataTable

        'Chiamata dalla classe derivata (che quindi ha i tipi specializzati)
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt740_087 = CType(MyBase.Table, _740_087DataTable)
        End Sub

        ''' <summary>
        ''' Each property reads with the base Get helper for its type and writes with SetField,
        ''' passing both the cell and the column name.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt740_087.FLAGColumn), dt740_087.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_087.FLAGColumn), Value, dt740_087.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt740_087.DatVarColumn), dt740_087.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_087.DatVarColumn), Value, dt740_087.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt740_087.OraVarColumn), dt740_087.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_087.OraVarColumn), Value, dt740_087.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt740_087.FlagEditColumn), dt740_087.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_087.FlagEditColumn), Value, dt740_087.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt740_087.ChiavePadreDicColumn), dt740_087.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_087.ChiavePadreDicColumn), Value, dt740_087.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt740_087.ChiavePadreCustomColumn), dt740_087.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_087.ChiavePadreCustomColumn), Value, dt740_087.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt740_087.ChiaveCustomColumn), dt740_087.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_087.ChiaveCustomColumn), Value, dt740_087.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Calcolo() As Short
            Get
                Return GetFieldShort(Me(dt740_087.CalcoloColumn), dt740_087.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt740_087.CalcoloColumn), Value, dt740_087.CalcoloColumn.ColumnName)
            End Set
        End Property

        Public Property CS() As Short
            Get
                Return GetFieldShort(Me(dt740_087.CSColumn), dt740_087.CSColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' This is a substring test on the value's text: 0, 1 and 2 are found in "0|1|2",
                ' while 5 or 12 are not. A rejected value shows a message box and leaves the
                ' stored value unchanged, without throwing.
                If Not ("0|1|2".Contains(Value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CS della tabella 740_087", Value.ToString))
                    Exit Property
                End If
                SetField(Me(dt740_087.CSColumn), Value, dt740_087.CSColumn.ColumnName)
            End Set
        End Property
        Public Property RedCS() As Long
            Get
                ' Passes False as the flag, so RedCS reads the same as RedCS(False); SpeCS below
                ' follows the same scheme.
                Return GetFieldlong(Me(dt740_087.RedCSColumn), dt740_087.RedCSColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_087.RedCSColumn), Value, dt740_087.RedCSColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload that forwards the caller's flag; values are written only through the
        ''' parameterless RedCS.
        ''' </summary>
        Public ReadOnly Property RedCS(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_087.RedCSColumn), dt740_087.RedCSColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property SpeCS() As Long
            Get
                Return GetFieldlong(Me(dt740_087.SpeCSColumn), dt740_087.SpeCSColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt740_087.SpeCSColumn), Value, dt740_087.SpeCSColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeCS(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_087.SpeCSColumn), dt740_087.SpeCSColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CodiceCIN() As String
            Get
                Return GetFieldString(Me(dt740_087.CodiceCINColumn), dt740_087.CodiceCINColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_087.CodiceCINColumn), Value, dt740_087.CodiceCINColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt740_087.Sys_NumArcColumn), dt740_087.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt740_087.Sys_NumArcColumn), Value, dt740_087.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Normally left to the auto-increment; a value set by hand that matches another row with
        ''' the same other four key values breaks the unique key.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt740_087.Sys_IdentityColumn), dt740_087.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt740_087.Sys_IdentityColumn), Value, dt740_087.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt740_087.Sys_NumDicColumn), dt740_087.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt740_087.Sys_NumDicColumn), Value, dt740_087.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class

#End Region

End Class
