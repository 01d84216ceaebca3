' Defines a typed DataSet that holds one table named 740_172, with a strongly typed table class
' and a strongly typed row class built on the framework's DataSetBase, DataTableBase and
' DataRowBase. The outer set builds its table in one of two ways: from scratch through InitClass,
' or, when deserialized, from the XmlSchema entry plus merged data. InitVars then binds the cached
' field to that table, and the table's own InitVars binds its column fields. The table exposes its
' columns, row creation, removal, enumeration and a lookup on its five-column primary key. Each
' row reads and writes values through the base row's GetField and SetField helpers, passing the
' column's current value and the column name. Any construction path or clone that skips InitClass
' must call InitVars, or the cached fields will not refer to that instance's own table and
' columns.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds740_172
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    ''' <summary>
    ''' Cached reference to the single typed table, set by InitClass or rebound by InitVars; the
    ''' _740_172 property returns it directly.
    ''' </summary>
    Private dt740_172 As _740_172DataTable

    ''' <summary>
    ''' Normal construction path, where InitClass creates the table and its columns in this
    ''' instance.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization path: the schema comes from the XmlSchema entry, and GetSerializationData at
    ''' the end restores the data.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

        ' SerializationInfo.GetValue throws when the entry is absent, so the Else branch runs only
        ' when the stored value itself is Nothing.
        Dim schema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Not (schema) Is Nothing) Then
            ' A scratch DataSet receives only the schema, so it can be inspected before anything
            ' is added to this instance.
            Dim _ds As DataSet = New DataSet()
            _ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader((schema))))

            ' The typed table is recreated only when the schema contains a table with this exact
            ' name. It is built from the schema table's name alone, so it starts with no columns.
            If (Not (_ds.Tables("740_172")) Is Nothing) Then
                Tables.Add(New _740_172DataTable(_ds.Tables("740_172")))
            End If

            Me.DataSetName = _ds.DataSetName
            Me.EnforceConstraints = _ds.EnforceConstraints
            ' MissingSchemaAction.Add copies the columns and constraints from the schema into the
            ' empty typed table, which gives it its columns on this path.
            Me.Merge(_ds, False, System.Data.MissingSchemaAction.Add)
            ' Must run after the merge, because the columns exist only from that point; before it,
            ' the cached fields would find nothing to bind to.
            InitVars()
        Else
            InitClass()
        End If

        ' Loads the serialized row data into the tables that the branches above have just
        ' prepared.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table field by name. DataTableCollection returns Nothing for an unknown
    ''' name, and in that case the table's own InitVars is skipped.
    ''' </summary>
    Friend Sub InitVars()
        dt740_172 = CType(Tables.Item("740_172"), _740_172DataTable)
        If (Not (dt740_172) Is Nothing) Then
            dt740_172.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Sets the set's name, turns on constraint checking, and adds a freshly built table, which
    ''' InitClass in the table class fills with columns.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds740_172"
        Me.EnforceConstraints = True


        dt740_172 = New _740_172DataTable()
        Tables.Add(dt740_172)

    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection from being persisted as a property. The
    ''' deserialization constructor rebuilds the tables from the XmlSchema entry instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as above for relations, which this set never creates.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype; subclasses do not match,
    ''' because the test uses Is on the Type objects. For example, GetType(_740_172DataTable)
    ''' returns the single table, and any other type, or Nothing, returns Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Tables
            If dt.GetType() Is (objtype) Then Return dt
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field, not a lookup in Tables, so it is only correct after InitClass or
    ''' InitVars has run.
    ''' </summary>
    Public ReadOnly Property _740_172() As _740_172DataTable
        Get
            Return dt740_172
        End Get
    End Property


    ''' <summary>
    ''' The base Clone builds a new instance of this type, so InitVars on the copy is needed to
    ''' point its field at the copy's own table.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds740_172 = CType(MyBase.Clone, ds740_172)
        cln.InitVars()
        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_172DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column references cached so that the row properties avoid lookups by name. They are set
        ''' by InitClass or InitVars.
        ''' </summary>
        Private dcFLAG As DataColumn

        Private dcChiavePadre As DataColumn

        Private dcChiaveCustom As DataColumn

        Private dcChiaveMov As DataColumn

        Private dcCodice As DataColumn

        Private dcDescrizione As DataColumn

        Private dcImportoDoc As DataColumn

        Private dcQuotaDic As DataColumn

        Private dcNote As DataColumn

        Private dcDataDoc As DataColumn

        Private dcImporto As DataColumn

        Private dcImportoDic As DataColumn

        Private dcSys_Identity As DataColumn

        Private dcSys_ProcessId As DataColumn

        Private dcSys_UserNumber As DataColumn


        ''' <summary>
        ''' Used by InitClass of the set. It builds every column here, then assigns the same five
        ''' base-class values as the other constructor, so any change to one must be repeated in the
        ''' other.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_172")
            InitClass()
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Takes only the name of the given table and builds no columns. In the deserialization
        ''' path the columns arrive later through Merge, after which InitVars binds them.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Binds each cached field to the column of the same name. DataColumnCollection returns
        ''' Nothing for a missing name, so a row accessor on such a column would fail.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcChiaveMov = MyBase.Columns("ChiaveMov")
            dcCodice = MyBase.Columns("Codice")
            dcDescrizione = MyBase.Columns("Descrizione")
            dcImportoDoc = MyBase.Columns("ImportoDoc")
            dcQuotaDic = MyBase.Columns("QuotaDic")
            dcNote = MyBase.Columns("Note")
            dcDataDoc = MyBase.Columns("DataDoc")
            dcImporto = MyBase.Columns("Importo")
            dcImportoDic = MyBase.Columns("ImportoDic")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
        End Sub

        Private Sub InitClass()
            ' String columns get a MaxLength; assigning a longer string makes ADO.NET throw an
            ' ArgumentException. FLAG is limited to one character.
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)

            dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The PK extended property is set on ChiavePadre, ChiaveCustom and ChiaveMov only. It
            ' is metadata for the framework, separate from the constraint at the end of InitClass.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadre)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)

            dcChiaveMov = New DataColumn("ChiaveMov", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)

            dcCodice = New DataColumn("Codice", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodice.MaxLength = 5
            MyBase.Columns.Add(dcCodice)

            dcDescrizione = New DataColumn("Descrizione", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDescrizione.MaxLength = 45
            MyBase.Columns.Add(dcDescrizione)

            ' The Decimal columns have no default and no length limit, so a new row holds DBNull
            ' in them until it is set.
            dcImportoDoc = New DataColumn("ImportoDoc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImportoDoc)

            dcQuotaDic = New DataColumn("QuotaDic", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuotaDic)

            dcNote = New DataColumn("Note", GetType(String), Nothing, System.Data.MappingType.Element)
            dcNote.MaxLength = 70
            MyBase.Columns.Add(dcNote)

            ' DataDoc is stored as a string of at most 8 characters, not as a date, so no date
            ' validation happens here.
            dcDataDoc = New DataColumn("DataDoc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDataDoc.MaxLength = 8
            MyBase.Columns.Add(dcDataDoc)

            dcImporto = New DataColumn("Importo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImporto)

            dcImportoDic = New DataColumn("ImportoDic", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImportoDic)

            ' Auto-incrementing identity starting at seed 1 with step 1. The first new row gets 1,
            ' the next 2, and so on, in this table's memory only. It is not part of the key.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = false
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            ' Sys_ProcessId and Sys_UserNumber carry no settings of their own, but the primary-key
            ' constraint below makes them non-nullable.
            dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(Integer), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcSys_ProcessId)

            dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(Integer), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcSys_UserNumber)

            ' The final True makes this five-column constraint the table's primary key. ADO.NET
            ' then sets AllowDBNull to False on all five columns and rejects rows that duplicate
            ' the combination. Rows.Find in FindByKey depends on this key and on this column
            ' order.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_172", New System.Data.DataColumn() {dcChiavePadre, _
                            dcChiaveCustom, _
                            dcChiaveMov, _
                            dcSys_ProcessId, _
                            dcSys_UserNumber}, True))
        End Sub

        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property CodiceColumn() As DataColumn
            Get
                Return dcCodice
            End Get
        End Property

        Public ReadOnly Property DescrizioneColumn() As DataColumn
            Get
                Return dcDescrizione
            End Get
        End Property

        Public ReadOnly Property ImportoDocColumn() As DataColumn
            Get
                Return dcImportoDoc
            End Get
        End Property

        Public ReadOnly Property QuotaDicColumn() As DataColumn
            Get
                Return dcQuotaDic
            End Get
        End Property

        Public ReadOnly Property NoteColumn() As DataColumn
            Get
                Return dcNote
            End Get
        End Property

        Public ReadOnly Property DataDocColumn() As DataColumn
            Get
                Return dcDataDoc
            End Get
        End Property

        Public ReadOnly Property ImportoColumn() As DataColumn
            Get
                Return dcImporto
            End Get
        End Property

        Public ReadOnly Property ImportoDicColumn() As DataColumn
            Get
                Return dcImportoDic
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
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

        ''' <summary>
        ''' Counts the rows in the collection, including rows marked Deleted but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts without a check, which works because NewRowFromBuilder only creates _740_172Row
        ''' objects. An out-of-range index throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_172Row
            Get
                Return CType(MyBase.Rows(index), _740_172Row)
            End Get
        End Property


        ''' <summary>
        ''' As with the set's Clone, InitVars rebinds the cached fields to the columns of the copy.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _740_172DataTable = CType(MyBase.Clone, _740_172DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow calls NewRowFromBuilder, so the cast holds. The row starts detached and joins the
        ''' table only through Add_740_172Row.
        ''' </summary>
        Public Function New_740_172Row() As _740_172Row
            Return CType(NewRow, _740_172Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely instead of marking it Deleted,
        ''' so no pending deletion is left for a later update.
        ''' </summary>
        Public Sub Remove_740_172Row(ByVal row As _740_172Row)
            MyBase.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the primary-key constraint and fills Sys_Identity from the auto-increment
        ''' counter.
        ''' </summary>
        Public Sub Add_740_172Row(ByVal row As _740_172Row)
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the base Rows collection, so the items come back typed as Object and must be
        ''' cast to _740_172Row by the caller.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Row factory used by NewRow and by loading. It is why every cast to _740_172Row in this
        ''' file holds.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _740_172Row(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to ADO.NET so that row arrays are created with the matching
        ''' element type.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_740_172Row)
        End Function

        ''' <summary>
        ''' The arguments must follow the constraint's column order: ChiavePadre, ChiaveCustom,
        ''' ChiaveMov, Sys_ProcessId, Sys_UserNumber. Returns Nothing when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _740_172Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _740_172Row)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_172Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Owning table, cached once in the constructor so that each property can reach the cached
        ''' column fields.
        ''' </summary>
        Private dt740_172 As _740_172DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.new(rb)
            ' Me.Table is set by the row builder, so the typed table is available as soon as the
            ' base constructor returns.
            Me.dt740_172 = CType(Me.Table, _740_172DataTable)

        End Sub

        Public Property FLAG() As String
            Get
                Dim c As DataColumn = dt740_172.FLAGColumn
                ' Passes both the raw cell value and the column name to the base helper, which
                ' produces the String result, including for a DBNull cell.
                Return MyBase.GetFieldString(Me(c), dt740_172.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim c As DataColumn = dt740_172.FLAGColumn
                ' All setters go through the base SetField with the column name, not through a
                ' direct assignment to the cell.
                MyBase.SetField(Me(c), value, dt740_172.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Dim c As DataColumn = dt740_172.ChiavePadreColumn
                Return MyBase.GetFieldString(Me(c), dt740_172.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim c As DataColumn = dt740_172.ChiavePadreColumn
                MyBase.SetField(Me(c), value, dt740_172.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Dim c As DataColumn = dt740_172.ChiaveCustomColumn
                Return MyBase.GetFieldString(Me(c), dt740_172.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim c As DataColumn = dt740_172.ChiaveCustomColumn
                MyBase.SetField(Me(c), value, dt740_172.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Dim c As DataColumn = dt740_172.ChiaveMovColumn
                Return MyBase.GetFieldString(Me(c), dt740_172.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim c As DataColumn = dt740_172.ChiaveMovColumn
                MyBase.SetField(Me(c), value, dt740_172.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property Codice() As String
            Get
                Dim c As DataColumn = dt740_172.CodiceColumn
                Return MyBase.GetFieldString(Me(c), dt740_172.CodiceColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim c As DataColumn = dt740_172.CodiceColumn
                MyBase.SetField(Me(c), value, dt740_172.CodiceColumn.ColumnName)
            End Set
        End Property

        Public Property Descrizione() As String
            Get
                Dim c As DataColumn = dt740_172.DescrizioneColumn
                Return MyBase.GetFieldString(Me(c), dt740_172.DescrizioneColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim c As DataColumn = dt740_172.DescrizioneColumn
                MyBase.SetField(Me(c), value, dt740_172.DescrizioneColumn.ColumnName)
            End Set
        End Property

        Public Property ImportoDoc() As Decimal
            Get
                Dim c As DataColumn = dt740_172.ImportoDocColumn
                ' The parameterless Decimal getters always pass False as the last argument of
                ' GetFieldDec.
                Return MyBase.GetFieldDec(Me(c), dt740_172.ImportoDocColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Dim c As DataColumn = dt740_172.ImportoDocColumn
                MyBase.SetField(Me(c), value, dt740_172.ImportoDocColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload that lets the caller pass its own bolNegative value to GetFieldDec instead of
        ''' the fixed False.
        ''' </summary>
        Public ReadOnly Property ImportoDoc(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim c As DataColumn = dt740_172.ImportoDocColumn
                Return MyBase.GetFieldDec(Me(c), dt740_172.ImportoDocColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuotaDic() As Decimal
            Get
                Dim c As DataColumn = dt740_172.QuotaDicColumn
                Return MyBase.GetFieldDec(Me(c), dt740_172.QuotaDicColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Dim c As DataColumn = dt740_172.QuotaDicColumn
                MyBase.SetField(Me(c), value, dt740_172.QuotaDicColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as the ImportoDoc overload, for QuotaDic.
        ''' </summary>
        Public ReadOnly Property QuotaDic(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim c As DataColumn = dt740_172.QuotaDicColumn
                Return MyBase.GetFieldDec(Me(c), dt740_172.QuotaDicColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Note() As String
            Get
                Dim c As DataColumn = dt740_172.NoteColumn
                Return MyBase.GetFieldString(Me(c), dt740_172.NoteColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim c As DataColumn = dt740_172.NoteColumn
                MyBase.SetField(Me(c), value, dt740_172.NoteColumn.ColumnName)
            End Set
        End Property

        Public Property DataDoc() As String
            Get
                Dim c As DataColumn = dt740_172.DataDocColumn
                Return MyBase.GetFieldString(Me(c), dt740_172.DataDocColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim c As DataColumn = dt740_172.DataDocColumn
                MyBase.SetField(Me(c), value, dt740_172.DataDocColumn.ColumnName)
            End Set
        End Property

        Public Property Importo() As Decimal
            Get
                Dim c As DataColumn = dt740_172.ImportoColumn
                Return MyBase.GetFieldDec(Me(c), dt740_172.ImportoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Dim c As DataColumn = dt740_172.ImportoColumn
                MyBase.SetField(Me(c), value, dt740_172.ImportoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same pattern, for Importo.
        ''' </summary>
        Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim c As DataColumn = dt740_172.ImportoColumn
                Return MyBase.GetFieldDec(Me(c), dt740_172.ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImportoDic() As Decimal
            Get
                Dim c As DataColumn = dt740_172.ImportoDicColumn
                Return MyBase.GetFieldDec(Me(c), dt740_172.ImportoDicColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Dim c As DataColumn = dt740_172.ImportoDicColumn
                MyBase.SetField(Me(c), value, dt740_172.ImportoDicColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same pattern, for ImportoDic.
        ''' </summary>
        Public ReadOnly Property ImportoDic(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim c As DataColumn = dt740_172.ImportoDicColumn
                Return MyBase.GetFieldDec(Me(c), dt740_172.ImportoDicColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read through GetFieldInt. Auto-increment normally fills this value when the row is
        ''' added, and the setter can overwrite it.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Dim c As DataColumn = dt740_172.Sys_IdentityColumn
                Return MyBase.GetFieldInt(Me(c), dt740_172.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Dim c As DataColumn = dt740_172.Sys_IdentityColumn
                MyBase.SetField(Me(c), value, dt740_172.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' One of the five primary-key columns. Changing it on an attached row is checked against
        ''' the unique constraint.
        ''' </summary>
        Public Property Sys_ProcessId() As Integer
            Get
                Dim c As DataColumn = dt740_172.Sys_ProcessIdColumn
                Return MyBase.GetFieldInt(Me(c), dt740_172.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Dim c As DataColumn = dt740_172.Sys_ProcessIdColumn
                MyBase.SetField(Me(c), value, dt740_172.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The last primary-key column. Its value is the fifth argument of FindByKey.
        ''' </summary>
        Public Property Sys_UserNumber() As Integer
            Get
                Dim c As DataColumn = dt740_172.Sys_UserNumberColumn
                Return MyBase.GetFieldInt(Me(c), dt740_172.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Dim c As DataColumn = dt740_172.Sys_UserNumberColumn
                MyBase.SetField(Me(c), value, dt740_172.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property

    End Class


End Class
