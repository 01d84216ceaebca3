' Defines a typed, serializable DataSet holding one table named 740_208, together with its typed
' table and row classes. A new instance builds the table's sixteen columns and a five-column
' primary key in code. An instance rebuilt from serialization instead reads an XML schema string,
' recreates the table from it, then rebinds the cached column fields by name through InitVars. The
' DataSet, the table and each row keep private references (table field, column fields, owning
' table) that must be refreshed after a Clone or schema load, which is why each Clone override
' calls InitVars. Rows are read and written through properties that pass the column value and name
' to helpers of the base row class.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System
Imports System.Data
Imports System.Runtime.Serialization

<Serializable(), _
    System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_208
    Inherits DataSetBase

    ''' <summary>
    ''' Cached typed table, set by InitClass or InitVars; it is Nothing when a deserialized schema
    ''' held no table named 740_208.
    ''' </summary>
    Private dt740_208 As _740_208DataTable

    '--- COSTRUTTORE
    Public Sub New()
        InitClass()
    End Sub
    '---

    '--- COSTRUTTORE PER LA SERIALIZZAZIONE
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String

        ' The schema string is stored under the key XmlSchema; when the stored value is Nothing,
        ' the else branch builds the default table just as the parameterless constructor does.
        strSchema = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not strSchema Is Nothing Then
            Dim ds As New DataSet

            Dim xmlTR As System.Xml.XmlTextReader

            xmlTR = New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema))
            ' Clearing the resolver stops the reader from fetching external resources referenced
            ' by the schema text.
            xmlTR.XmlResolver = Nothing

            ' Only the schema is loaded into the temporary DataSet, so it holds tables and columns
            ' but no rows.
            ds.ReadXmlSchema(xmlTR)

            ' The typed table is added empty, carrying only the name; its columns arrive through
            ' the Merge below, which adds schema elements missing from this DataSet.
            If Not ds.Tables("740_208") Is Nothing Then Me.Tables.Add(New _740_208DataTable(ds.Tables("740_208")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints

            ' With MissingSchemaAction.Add, the schema's columns for 740_208 are added to the
            ' typed table already registered under that name, and any other tables in the schema
            ' are added as plain DataTables.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars must follow the Merge, because the column fields are looked up by name and
            ' would be Nothing before the columns exist.
            InitVars()
        Else
            InitClass()
        End If

        ' Called last, once the typed table and its columns are in place.
        MyBase.GetSerializationData(info, context)
    End Sub
    '------------------------------------------------------------------

    '--- INIZIALIZZA I CAMPO PRIVATI DEL DATASET
    Friend Sub InitVars()
        ' CType yields Nothing when no table has this name, but throws InvalidCastException if a
        ' table of that name exists as a plain DataTable rather than the typed class.
        dt740_208 = CType(Me.Tables("740_208"), _740_208DataTable)
        If Not dt740_208 Is Nothing Then dt740_208.InitVars()
    End Sub
    '------------------------------------------------------------------

    '--- INIZIALIZZA IL DATASET
    Private Sub InitClass()
        Me.DataSetName = "ds740_208"
        ' With constraints enforced, the table's unique key and non-null columns are checked as
        ' rows are added.
        Me.EnforceConstraints = True

        dt740_208 = New _740_208DataTable
        Me.Tables.Add(dt740_208)

    End Sub
    '------------------------------------------------------------------

    '--- IMPOSTA IL DATASET SENZA LE TABELLE
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False tells the DataSet not to persist the Tables collection as its own
        ' property; the table is recreated by InitClass or from the serialized schema instead.
        Return False
    End Function
    '------------------------------------------------------------------

    '--- IMPOSTA IL DATASET SENZA LE RELAZIONI (in caso di figlio)
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Relations are likewise not persisted as a property.
        Return False
    End Function
    '------------------------------------------------------------------

    '--- RITORNA LA TABELLA DEL DATASET IN BASE AL TIPO DI TABELLA
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim dt As DataTable

        ' Compares exact runtime types, so a subclass of objtype does not match; the first match
        ' is returned, and Nothing when none matches or the DataSet has no tables.
        For Each dt In Me.Tables
            If Object.Equals(dt.GetType, objtype) Then Return dt
        Next

        Return Nothing
    End Function
    '------------------------------------------------------------------

    '--- RITORNA LE TABELLE DEL DATASET
    Public ReadOnly Property _740_208() As _740_208DataTable
        Get
            Return dt740_208
        End Get
    End Property
    '------------------------------------------------------------------

    Public Overrides Function Clone() As DataSet
        ' The base Clone builds a copy of this type with the table structure but no rows; InitVars
        ' then rebinds the copy's field so _740_208 returns the copy's own table.
        Dim obj As ds740_208 = MyBase.Clone
        obj.InitVars()
        Return obj
    End Function

    '--- CLASSE STATICA DEI CAMPO DELLA TABELLA (PER INDIPENDENZA DA NOME FISICO)
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_208DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        '--- DEFINIZIONE DELLE COLONNE DELLA TABELLA
        Private dcFLAG As DataColumn
        ''' <summary>
        ''' Each column field is set when InitClass creates the column or when InitVars looks it up
        ''' by name, and the matching Column property below returns it.
        ''' </summary>
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcTR_CodId As DataColumn
        Private dcTR_Denom As DataColumn
        Private dcTR_CodEst As DataColumn
        Private dcTR_AccPrev As DataColumn
        Private dcTR_NumMod As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
        '------------------------------------------------------------------

        '--- COSTRUTTORI
        Friend Sub New()
            ' The name passed to the base must match the name the DataSet looks up in InitVars and
            ' in the serialization constructor.
            MyBase.New("740_208")
            InitClass()
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

        ''' <summary>
        ''' Takes only the given table's name; no columns are built here, so this instance stays
        ''' empty until the DataSet merges the schema into it and calls InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub
        '------------------------------------------------------------------

        '--- INIZIALIZZA I CAMPO PRIVATI DELLA TABELLA
        Friend Sub InitVars()
            ' Columns(name) returns Nothing for a name not present, so a schema lacking a column
            ' leaves that field, and its Column property, as Nothing.
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcChiaveMov = MyBase.Columns("ChiaveMov")
            dcTR_CodId = MyBase.Columns("TR_CodId")
            dcTR_Denom = MyBase.Columns("TR_Denom")
            dcTR_CodEst = MyBase.Columns("TR_CodEst")
            dcTR_AccPrev = MyBase.Columns("TR_AccPrev")
            dcTR_NumMod = MyBase.Columns("TR_NumMod")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        '------------------------------------------------------------------

        '--- INIZIALIZZA LA CLASSE DELLA TABELLA
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength limits string values; for example, assigning a two-character string to
            ' FLAG, whose limit is 1, raises an exception.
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
            ' Four key columns carry the PK extended property; the unique constraint at the end of
            ' this method also includes Sys_NumArc, which has no such flag.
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
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)
            dcTR_CodId = New DataColumn("TR_CodId", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTR_CodId.MaxLength = 20
            MyBase.Columns.Add(dcTR_CodId)
            dcTR_Denom = New DataColumn("TR_Denom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTR_Denom.MaxLength = 60
            MyBase.Columns.Add(dcTR_Denom)
            dcTR_CodEst = New DataColumn("TR_CodEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTR_CodEst.MaxLength = 3
            MyBase.Columns.Add(dcTR_CodEst)
            dcTR_AccPrev = New DataColumn("TR_AccPrev", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTR_AccPrev.MaxLength = 1
            MyBase.Columns.Add(dcTR_AccPrev)
            ' TR_NumMod is the only Int16 column and has no length limit.
            dcTR_NumMod = New DataColumn("TR_NumMod", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR_NumMod)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' Auto-increment with seed 1 and step 1 numbers new rows 1, 2, 3 and so on within this
            ' table instance.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic has no default, so a row must be given a value before it is added to the
            ' table.
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            ' Passing True makes these five columns the table's primary key, which makes them
            ' non-nullable and enables Rows.Find in FindByKey; adding a row whose five key values
            ' all equal an existing row's raises a ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("Uqc740_208", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
        End Sub
        '------------------------------------------------------------------

        '--- DEFINIZIONE PROPERTY DELLE COLONNE DELLA SINGOLA TABELLA
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' The row properties reach their columns only through these accessors, so a column
                ' name appears only in InitClass and InitVars.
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
        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property
        Public ReadOnly Property TR_CodIdColumn() As DataColumn
            Get
                Return dcTR_CodId
            End Get
        End Property
        Public ReadOnly Property TR_DenomColumn() As DataColumn
            Get
                Return dcTR_Denom
            End Get
        End Property
        Public ReadOnly Property TR_CodEstColumn() As DataColumn
            Get
                Return dcTR_CodEst
            End Get
        End Property
        Public ReadOnly Property TR_AccPrevColumn() As DataColumn
            Get
                Return dcTR_AccPrev
            End Get
        End Property
        Public ReadOnly Property TR_NumModColumn() As DataColumn
            Get
                Return dcTR_NumMod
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
        '------------------------------------------------------------------

        '--- RITORNA IL NUMERO DI RIGHE DELLA TABELLA
        Public ReadOnly Property Count() As Int32
            Get
                ' Counts every row in the collection, including rows marked Deleted but not yet
                ' accepted.
                Return MyBase.Rows.Count
            End Get
        End Property
        '------------------------------------------------------------------

        '--- RITORNA UNA RIGA DELLA TABELLA IN BASE ALL'INDICE
        Public Default ReadOnly Property Item(ByVal index As Int32) As _740_208Row
            Get
                ' An index outside 0 to Count - 1 raises an exception; the cast relies on every
                ' row being created through NewRowFromBuilder.
                Return CType(MyBase.Rows(index), _740_208Row)
            End Get
        End Property
        '------------------------------------------------------------------

        Public Overrides Function Clone() As DataTable
            ' The base Clone copies structure only; InitVars rebinds the copy's column fields to
            ' the columns the copy actually holds.
            Dim obj As _740_208DataTable = MyBase.Clone
            obj.InitVars()
            Return obj
        End Function

        Public Function New_740_208Row() As _740_208Row
            ' NewRow builds the row through NewRowFromBuilder, so it is a typed row; it is
            ' detached, already holds its next Sys_Identity value, and is not in the table until
            ' Add_740_208Row.
            Return MyBase.NewRow()
        End Function

        Public Sub Remove_740_208Row(ByVal row As _740_208Row)
            ' Rows.Remove drops the row outright rather than marking it Deleted, so no pending
            ' deletion remains in the table's change tracking.
            MyBase.Rows.Remove(row)
        End Sub

        Public Sub Add_740_208Row(ByVal row As _740_208Row)
            ' Adding checks the non-null columns and the five-column unique key and raises an
            ' exception on a violation.
            MyBase.Rows.Add(row)
        End Sub

        '--- COSTRUTTORE DI FRAMEWORK PER L'ENUMERAZIONE DELLA TABELLA
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Items come back typed as Object; each is a _740_208Row.
            Return MyBase.Rows.GetEnumerator
        End Function
        '------------------------------------------------------------------

        '--- COSTRUTTORE DI FRAMEWORK PER LA CREAZIONE DINAMICA DI UNA RIGA
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The DataTable calls this whenever it creates a row, which is why New_740_208Row and
            ' Item can treat rows as the typed class.
            Return New _740_208Row(builder)
        End Function
        Protected Overrides Function GetRowType() As System.Type
            ' Lets the DataTable build arrays of the typed row class.
            Return GetType(_740_208Row)
        End Function
        '------------------------------------------------------------------

        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_208Row
            ' Values must follow the constraint's column order: ChiavePadreDic, ChiavePadreCustom,
            ' ChiaveCustom, ChiaveMov, Sys_NumArc; Nothing comes back when no row matches.
            Return MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc})
        End Function

    End Class
    '------------------------------------------------------------------

    '--- CLASSE STATICA DELLA RIGA DELLA TABELLA
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_208Row
        Inherits DataRowBase

        '--- RIFERIMENTO ALLA TABELLA
        Private dt740_208 As _740_208DataTable
        '------------------------------------------------------------------

        '--- COSTRUTTORE
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The owning table is cached once; the cast requires the row to be built by a
            ' _740_208DataTable, and every property below reaches its column through it.
            dt740_208 = CType(MyBase.Table, _740_208DataTable)
        End Sub
        '------------------------------------------------------------------

        '--- VALORI DI COLONNA DELLA RIGA
        Public Property FLAG() As String
            Get
                ' Each getter hands the base-class helper the row's current value for the column
                ' plus the column's name; each setter passes the current value, the new value and
                ' the name together.
                Return MyBase.GetFieldString(MyBase.Item(dt740_208.FLAGColumn), dt740_208.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_208.FLAGColumn), Value, dt740_208.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_208.DatVarColumn), dt740_208.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_208.DatVarColumn), Value, dt740_208.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_208.OraVarColumn), dt740_208.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_208.OraVarColumn), Value, dt740_208.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_208.FlagEditColumn), dt740_208.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_208.FlagEditColumn), Value, dt740_208.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_208.ChiavePadreDicColumn), dt740_208.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_208.ChiavePadreDicColumn), Value, dt740_208.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_208.ChiavePadreCustomColumn), dt740_208.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_208.ChiavePadreCustomColumn), Value, dt740_208.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_208.ChiaveCustomColumn), dt740_208.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_208.ChiaveCustomColumn), Value, dt740_208.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveMov() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_208.ChiaveMovColumn), dt740_208.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_208.ChiaveMovColumn), Value, dt740_208.ChiaveMovColumn.ColumnName)
            End Set
        End Property
        Public Property TR_CodId() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_208.TR_CodIdColumn), dt740_208.TR_CodIdColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_208.TR_CodIdColumn), Value, dt740_208.TR_CodIdColumn.ColumnName)
            End Set
        End Property
        Public Property TR_Denom() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_208.TR_DenomColumn), dt740_208.TR_DenomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_208.TR_DenomColumn), Value, dt740_208.TR_DenomColumn.ColumnName)
            End Set
        End Property
        Public Property TR_CodEst() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_208.TR_CodEstColumn), dt740_208.TR_CodEstColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_208.TR_CodEstColumn), Value, dt740_208.TR_CodEstColumn.ColumnName)
            End Set
        End Property
        Public Property TR_AccPrev() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_208.TR_AccPrevColumn), dt740_208.TR_AccPrevColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_208.TR_AccPrevColumn), Value, dt740_208.TR_AccPrevColumn.ColumnName)
            End Set
        End Property
        Public Property TR_NumMod() As Int16
            Get
                ' TR_NumMod uses the Int16 helper, matching the column type set in InitClass.
                Return MyBase.GetFieldShort(MyBase.Item(dt740_208.TR_NumModColumn), dt740_208.TR_NumModColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                MyBase.SetField(MyBase.Item(dt740_208.TR_NumModColumn), Value, dt740_208.TR_NumModColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dt740_208.Sys_NumArcColumn), dt740_208.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(dt740_208.Sys_NumArcColumn), Value, dt740_208.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_Identity() As Int32
            Get
                ' The column already holds its auto-incremented number from row creation; the
                ' setter overwrites that number.
                Return MyBase.GetFieldInt(MyBase.Item(dt740_208.Sys_IdentityColumn), dt740_208.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                MyBase.SetField(MyBase.Item(dt740_208.Sys_IdentityColumn), Value, dt740_208.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumDic() As Int32
            Get
                ' Sys_NumDic must be set before the row is added, since the column rejects nulls
                ' and has no default.
                Return MyBase.GetFieldInt(MyBase.Item(dt740_208.Sys_NumDicColumn), dt740_208.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                MyBase.SetField(MyBase.Item(dt740_208.Sys_NumDicColumn), Value, dt740_208.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
        '------------------------------------------------------------------

    End Class
    '------------------------------------------------------------------

End Class
'------------------------------------------------------------------
'------------------------------------------------------------------
