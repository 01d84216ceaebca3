' Defines a typed, serializable DataSet with a single table named 740_041, plus the typed table
' and row classes that wrap it. On normal construction the dataset builds the table schema in
' code; on deserialization it rebuilds the schema from the XmlSchema entry and merges it in. The
' dataset caches a reference to its table, the table caches its fifteen DataColumn objects, and
' every row property reads and writes through those cached columns. After anything that brings in
' new table or column objects, such as cloning or deserialization, InitVars must run so the cached
' references point at the live schema. Rows are looked up by a five-column primary key through
' FindByKey.
Imports Bridator.Framework.Base.Serv_DefBase


''' <summary>
''' Serializable, so the protected constructor taking SerializationInfo and StreamingContext is the
''' path used when an instance is rebuilt from a binary stream.
''' </summary>
<Serializable()> _
<System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_041
    Inherits DataSetBase

    Private dt740_041 As _740_041DataTable

#Region " Costruttori "

    ''' <summary>
    ''' Parameterless construction always builds the schema from scratch through InitClass. A
    ''' deserialized instance skips InitClass whenever a schema string is present.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        ' ---------------------------
        InitClass()
    End Sub

#End Region

    ' =======================================
    Protected Sub New(ByVal info As System.Runtime.Serialization. _
                                   SerializationInfo, _
                              ByVal context As System.Runtime.Serialization. _
                                   StreamingContext)
        ' ---------------------------
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System. _
                                        String)), String)

        ' The base DataSet serialization stores the schema under the XmlSchema key. If it is
        ' present, the table is rebuilt from it. If it is Nothing, the schema is built in code
        ' exactly as in the public constructor.
        If Not (strSchema Is Nothing) Then
            ' A throwaway DataSet parses the XML schema, so the names, columns and settings can be
            ' copied from it into this instance.
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO. _
                                                StringReader(strSchema)))
            ' If the schema has no 740_041 table, nothing is added here. InitVars then leaves the
            ' cached table as Nothing, and the _740_041 property returns Nothing.
            If Not (ds.Tables("740_041") Is Nothing) Then
                ' The table constructor used here copies only the table name from the parsed
                ' table, not its columns. The columns arrive through the Merge below, which adds
                ' the missing schema because MissingSchemaAction.Add is passed.
                Tables.Add(New _740_041DataTable(ds.Tables("740_041")))
            End If
            ' Dataset-level settings come from the serialized schema rather than from the values
            ' InitClass would set, so a deserialized instance keeps whatever name and constraint
            ' enforcement were saved.
            MyBase.DataSetName = ds.DataSetName
            MyBase.EnforceConstraints = ds.EnforceConstraints
            ' Merge runs after the typed table has been added, so the parsed columns land in the
            ' typed table instance rather than in a plain DataTable. The False argument means
            ' existing changes are not preserved over incoming ones.
            MyBase.Merge(ds, False, Data.MissingSchemaAction.Add)
            ' InitVars has to come after the Merge, because only then do the columns exist for the
            ' cached field lookups to find.
            InitVars()
        Else
            InitClass()
        End If
        ' Loads the serialized row data into the schema prepared above. This call is made on both
        ' branches, so data is restored whether the schema came from the stream or from InitClass.
        Me.GetSerializationData(info, context)

    End Sub

    ' =======================================
    Friend Sub InitVars()
        ' ---------------------------
        dt740_041 = CType(Tables("740_041"), _
                    _740_041DataTable)
        ' The null check covers a schema without the 740_041 table. In that case the column fields
        ' are left unset and there is nothing to bind.
        If Not (dt740_041 Is Nothing) Then dt740_041.InitVars()

    End Sub

    ' =======================================
    Private Sub InitClass()
        ' ---------------------------
        MyBase.DataSetName = "ds740_041"
        ' With constraints enforced, the five-column unique key built by the table's InitClass is
        ' checked on every row add or key change, and a duplicate raises a ConstraintException at
        ' that moment.
        MyBase.EnforceConstraints = True

        ' The new table's constructor builds all its columns and its key. The cached field and the
        ' Tables entry therefore refer to the same object from the start.
        dt740_041 = New _740_041DataTable
        MyBase.Tables.Add(dt740_041)
    End Sub

    ' =======================================
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False tells the DataSet machinery that the Tables collection need not be
        ' persisted as a property; the schema and data travel through the XmlSchema path handled
        ' in the deserialization constructor instead.
        Return False
    End Function
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Same reasoning as for Tables: relations are not persisted as a property. This dataset
        ' defines none in code anyway.
        Return False
    End Function

    ' =======================================
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        ' ---------------------------
        For Each tbl As DataTable In Tables
            ' The match is on the exact runtime type, so a table whose class derives from objtype
            ' does not match. The first match wins. objtype should be a type deriving from
            ' DataTableBase, because the matched table is cast to it. For example, passing
            ' GetType(_740_041DataTable) returns the 740_041 table.
            If Object.Equals(tbl.GetType, objtype) Then Return CType(tbl, DataTableBase)
        Next
        ' Nothing is returned when no table has that exact type, for instance after deserializing
        ' a schema that lacked the 740_041 table.
        Return Nothing
    End Function

#Region " Tabelle "

    ' =======================================
    Public ReadOnly Property _740_041() As _740_041DataTable
        Get
            ' Returns the field cached by InitClass or InitVars rather than looking the table up
            ' by name. It is therefore only current once one of those has run for this instance.
            Return dt740_041
        End Get
    End Property

#End Region

    ' =======================================
    Public Overrides Function Clone() As DataSet
        Dim obj As ds740_041
        ' The base Clone creates a new ds740_041 carrying a copy of the schema without the rows,
        ' so the cast to ds740_041 holds.
        obj = CType(MyBase.Clone, ds740_041)
        ' Rebinds the copy's cached table and columns to its own objects. Without this, the typed
        ' accessors on the copy could still refer to the schema objects of the original instance.
        obj.InitVars()
        Return obj
    End Function
    ''' <summary>
    ''' Typed wrapper for the 740_041 table. It holds cached column references, gives typed row
    ''' access and enumeration, and provides key lookup through the primary key set in InitClass.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_041DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ' -------------------------------------
        Private dcFLAG As DataColumn
        ''' <summary>
        ''' Each dc field caches one DataColumn of this table. InitClass fills them for a freshly
        ''' built schema, and InitVars refills them by column name after a merge or clone.
        ''' </summary>
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCodFis As DataColumn
        Private dcEccRecACEInn As DataColumn
        Private dcProvenienzaSCSP As DataColumn
        Private dcParIvaSCSP As DataColumn
        Private dcStatoSCSP As DataColumn
        Private dcSys_NumArc As DataColumn
        ''' <summary>
        ''' Auto-incrementing column that is the last part of the primary key, so rows sharing the
        ''' other four key values still stay distinct.
        ''' </summary>
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

#Region " Costruttori "

        ''' <summary>
        ''' Used by the dataset's InitClass. It builds every column and the key here, then sets the
        ''' base-class properties shared by both constructors.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_041")
            InitClass()
            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

        ' =======================================
        Friend Sub New(ByVal table As Data.DataTable)
            ' Takes only the name of the given table, with no columns or constraints. The caller
            ' must add the schema afterwards, as the dataset's deserialization constructor does by
            ' merging, and then call InitVars.
            MyBase.New(table.TableName)
            MyBase.NomeDatabase = "BNSTUDIO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "daltadex"
        End Sub

#End Region

        ' =======================================
        Friend Sub InitVars()
            ' ---------------------------
            dcFLAG = MyBase.Columns("FLAG")
            ' The columns are looked up by name. The DataColumnCollection indexer returns Nothing
            ' for a name that is not present, so a schema lacking a column leaves that field as
            ' Nothing and the matching row property fails only when used.
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCodFis = MyBase.Columns("CodFis")
            dcEccRecACEInn = MyBase.Columns("EccRecACEInn")
            dcProvenienzaSCSP = MyBase.Columns("ProvenienzaSCSP")
            dcParIvaSCSP = MyBase.Columns("ParIvaSCSP")
            dcStatoSCSP = MyBase.Columns("StatoSCSP")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ' =======================================
        Private Sub InitClass()
            ' ---------------------------
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength caps the string length of this column. Assigning a longer string to the
            ' column raises an ArgumentException instead of truncating the value. For example, a
            ' two-character value in FLAG is rejected.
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
            ' The PK extended property marks this column as part of the key. It is set only on the
            ' three Chiave columns, not on Sys_NumArc or Sys_Identity, even though those two are
            ' also in the unique constraint below.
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
            dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodFis.MaxLength = 16
            MyBase.Columns.Add(dcCodFis)
            ' This numeric column and the Int16 one after it have no MaxLength, because that
            ' setting applies only to string columns.
            dcEccRecACEInn = New DataColumn("EccRecACEInn", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcEccRecACEInn)
            dcProvenienzaSCSP = New DataColumn("ProvenienzaSCSP", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcProvenienzaSCSP)
            dcParIvaSCSP = New DataColumn("ParIvaSCSP", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcParIvaSCSP.MaxLength = 11
            MyBase.Columns.Add(dcParIvaSCSP)
            dcStatoSCSP = New DataColumn("StatoSCSP", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcStatoSCSP.MaxLength = 1
            MyBase.Columns.Add(dcStatoSCSP)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' With AllowDBNull False and auto-increment seed 1 step 1, every new row gets the next
            ' number automatically. The first row created gets 1, the next 2, and so on; a value
            ' set explicitly replaces the generated one.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' No default is given, so a row must have Sys_NumDic assigned before it is added to
            ' the table, or the add fails with a NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            ' The True argument makes this unique constraint the table's primary key. That key is
            ' what lets FindByKey use Rows.Find, with the five values in the same order as the
            ' columns listed here.
            MyBase.Constraints.Add(New UniqueConstraint("Uqc740_041", New DataColumn() {dcChiavePadreDic, _
                                                                                        dcChiavePadreCustom, _
                                                                                        dcChiaveCustom, _
                                                                                        dcSys_NumArc, _
                                                                                        dcSys_Identity}, True))
        End Sub

#Region " Proprieta' Colonne"

        ' =======================================
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' The column properties expose the cached fields, which is what lets the row class
                ' reach each value by column object instead of by name.
                Return dcFLAG
            End Get
        End Property

        ' =======================================
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        ' =======================================
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        ' =======================================
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        ' =======================================
        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property

        ' =======================================
        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property

        ' =======================================
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        ' =======================================
        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return dcCodFis
            End Get
        End Property

        ' =======================================
        Public ReadOnly Property EccRecACEInnColumn() As DataColumn
            Get
                Return dcEccRecACEInn
            End Get
        End Property

        ' =======================================
        Public ReadOnly Property ProvenienzaSCSPColumn() As DataColumn
            Get
                Return dcProvenienzaSCSP
            End Get
        End Property

        ' =======================================
        Public ReadOnly Property ParIvaSCSPColumn() As DataColumn
            Get
                Return dcParIvaSCSP
            End Get
        End Property

        ' =======================================
        Public ReadOnly Property StatoSCSPColumn() As DataColumn
            Get
                Return dcStatoSCSP
            End Get
        End Property

        ' =======================================
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        ' =======================================
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        ' =======================================
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

#End Region

        ' ------------------------------------------------------------------------
        Public ReadOnly Property Count() As Integer
            ' ------------------------------------------------------------------------
            Get
                ' Counts every row in the collection, including rows marked Deleted that have not
                ' yet been accepted.
                Return MyBase.Rows.Count()
            End Get
        End Property

        ' ------------------------------------------------------------------------
        Default Public ReadOnly Property Item(ByVal index As Integer) As _740_041Row
            ' ------------------------------------------------------------------------
            Get
                ' The index is passed straight to Rows. A value outside 0 to Count minus 1 raises
                ' IndexOutOfRangeException, and the cast holds because NewRowFromBuilder creates
                ' only _740_041Row instances.
                Return CType(MyBase.Rows(index), _740_041Row)
            End Get
        End Property

        ' ------------------------------------------------------------------------
        Public Overrides Function Clone() As Data.DataTable
            ' ------------------------------------------------------------------------
            Dim obj As _740_041DataTable
            ' The base Clone copies the structure without rows into a new instance of this class.
            ' InitVars is then needed because the cached column fields would otherwise still refer
            ' to the original table's columns.
            obj = CType(MyBase.Clone, _740_041DataTable)
            obj.InitVars()
            Return obj
        End Function

#Region " Accessor "

        ' -----------------------------------------
        Public Function New_740_041Row() As _740_041Row
            ' -----------------------------------------
            Return CType(MyBase.NewRow, _740_041Row)
        End Function
        ' ------------------------------------------------------------------------
        Public Sub Remove_740_041Row(ByVal row As _740_041Row)
            ' ------------------------------------------------------------------------
            MyBase.Rows.Remove(row)
        End Sub
        ' ------------------------------------------------------------------------
        Public Sub Add_740_041Row(ByVal row As _740_041Row)
            ' ------------------------------------------------------------------------
            MyBase.Rows.Add(row)
        End Sub

#End Region

        Public Function GetEnumerator() As _
               System.Collections.IEnumerator Implements _
               System.Collections.IEnumerable.GetEnumerator

            ' Enumerates the underlying row collection, so For Each over the table yields objects
            ' that must be cast to _740_041Row to use the typed properties.
            Return MyBase.Rows.GetEnumerator
        End Function

        ' -----------------------------------------------------------------------------
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data. _
                                 DataRowBuilder) As System.Data.DataRow
            ' -----------------------------------------------------------------------------
            Return New _740_041Row(builder)
        End Function

        ' ------------------------------------------------------------------------
        Protected Overrides Function GetRowType() As System.Type
            ' -----------------------------------------------------------------------------
            Return GetType(_740_041Row)
        End Function

        '' =======================================
        Public Function FindByKey(ByVal ChiavePadreDic As System.String, _
                    ByVal ChiavePadreCustom As System.String, _
                    ByVal ChiaveCustom As System.String, _
                    ByVal Sys_NumArc As System.String, _
                    ByVal Sys_Identity As System.Int32) As _740_041Row
            ' -----------------------------------------------------------------------------
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_041Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row for the 740_041 table. Every property goes through the owning table's cached
    ''' columns and the base-class get and set helpers, passing the column name along with the
    ''' value.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _740_041Row
        Inherits DataRowBase
        ' ----------------------------------------
        Private dt740_041 As _740_041DataTable
        ''' <summary>
        ''' Rows are created only by the table's NewRowFromBuilder, reached through NewRow or
        ''' New_740_041Row, which is why the owning table is known to be a _740_041DataTable here.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table once, so each property can reach its column object without a
            ' lookup by name.
            dt740_041 = CType(Table, _740_041DataTable)
        End Sub

        ' ------------------------------------------------------------------------
        Public Property FLAG() As String

            ' ------------------------------------------------------------------------
            Get
                ' Reads the current value through the column object and hands it to the base
                ' helper with the column name. Reading a row that is Deleted raises
                ' DeletedRowInaccessibleException at the Me(...) indexer, before the helper is
                ' reached.
                Return MyBase.GetFieldString(Me(dt740_041.FLAGColumn), dt740_041.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Passes the current value, the new value and the column name to the base SetField
                ' overload. This is the same pattern every setter in this class follows.
                Me.SetField(Of String)(Me(dt740_041.FLAGColumn), Value, dt740_041.FLAGColumn.ColumnName)
            End Set
        End Property


        ' ------------------------------------------------------------------------
        Public Property DatVar() As String

            ' ------------------------------------------------------------------------
            Get
                Return MyBase.GetFieldString(Me(dt740_041.DatVarColumn), dt740_041.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_041.DatVarColumn), Value, dt740_041.DatVarColumn.ColumnName)
            End Set
        End Property


        ' ------------------------------------------------------------------------
        Public Property OraVar() As String

            ' ------------------------------------------------------------------------
            Get
                Return MyBase.GetFieldString(Me(dt740_041.OraVarColumn), dt740_041.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_041.OraVarColumn), Value, dt740_041.OraVarColumn.ColumnName)
            End Set
        End Property


        ' ------------------------------------------------------------------------
        Public Property FlagEdit() As String

            ' ------------------------------------------------------------------------
            Get
                Return MyBase.GetFieldString(Me(dt740_041.FlagEditColumn), dt740_041.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_041.FlagEditColumn), Value, dt740_041.FlagEditColumn.ColumnName)
            End Set
        End Property


        ' ------------------------------------------------------------------------
        Public Property ChiavePadreDic() As String

            ' ------------------------------------------------------------------------
            Get
                Return MyBase.GetFieldString(Me(dt740_041.ChiavePadreDicColumn), dt740_041.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_041.ChiavePadreDicColumn), Value, dt740_041.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property


        ' ------------------------------------------------------------------------
        Public Property ChiavePadreCustom() As String

            ' ------------------------------------------------------------------------
            Get
                Return MyBase.GetFieldString(Me(dt740_041.ChiavePadreCustomColumn), dt740_041.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_041.ChiavePadreCustomColumn), Value, dt740_041.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property


        ' ------------------------------------------------------------------------
        Public Property ChiaveCustom() As String

            ' ------------------------------------------------------------------------
            Get
                Return MyBase.GetFieldString(Me(dt740_041.ChiaveCustomColumn), dt740_041.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_041.ChiaveCustomColumn), Value, dt740_041.ChiaveCustomColumn.ColumnName)
            End Set
        End Property


        ' ------------------------------------------------------------------------
        Public Property CodFis() As String

            ' ------------------------------------------------------------------------
            Get
                Return MyBase.GetFieldString(Me(dt740_041.CodFisColumn), dt740_041.CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_041.CodFisColumn), Value, dt740_041.CodFisColumn.ColumnName)
            End Set
        End Property

        ' ------------------------------------------------------------------------
        Public Property EccRecACEInn() As Int64
            ' ------------------------------------------------------------------------
            Get
                ' Passes False for the sign flag, so this getter is equivalent to calling the
                ' parameterized EccRecACEInn(False).
                Return MyBase.GetFieldlong(Me(dt740_041.EccRecACEInnColumn), dt740_041.EccRecACEInnColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Of Int64)(Me(dt740_041.EccRecACEInnColumn), Value, dt740_041.EccRecACEInnColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Parameterized read-only overload that lets the caller choose the boolean passed through
        ''' to GetFieldlong; the plain property always passes False.
        ''' </summary>
        Public ReadOnly Property EccRecACEInn(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt740_041.EccRecACEInnColumn), dt740_041.EccRecACEInnColumn.ColumnName, bolNegative)
            End Get
        End Property

        ' ------------------------------------------------------------------------
        Public Property ProvenienzaSCSP() As Int16
            ' ------------------------------------------------------------------------
            Get
                Return MyBase.GetFieldShort(Me(dt740_041.ProvenienzaSCSPColumn), dt740_041.ProvenienzaSCSPColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' The check is a substring test on the text "0|1|2". Only 0, 1 and 2 pass: 1
                ' becomes "1", which is found, while 12 becomes "12", which is not a substring,
                ' and -1 contains a minus sign, which never appears.
                If Not "0|1|2".Contains(Value.ToString) Then
                    ' A rejected value shows a modal message box instead of raising an exception.
                    ' The caller gets no error back, and the stored value stays as it was.
                    MsgBox($"Il valore {Value.ToString} non e' un valore ammesso nel combo associato alla colonna ProvenienzaSCSP della tabella 740_041")
                    Exit Property
                End If
                Me.SetField(Of Int16)(Me(dt740_041.ProvenienzaSCSPColumn), Value, dt740_041.ProvenienzaSCSPColumn.ColumnName)
            End Set
        End Property


        ' ------------------------------------------------------------------------
        Public Property ParIvaSCSP() As String

            ' ------------------------------------------------------------------------
            Get
                Return MyBase.GetFieldString(Me(dt740_041.ParIvaSCSPColumn), dt740_041.ParIvaSCSPColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_041.ParIvaSCSPColumn), Value, dt740_041.ParIvaSCSPColumn.ColumnName)
            End Set
        End Property


        ' ------------------------------------------------------------------------
        Public Property StatoSCSP() As String

            ' ------------------------------------------------------------------------
            Get
                Return MyBase.GetFieldString(Me(dt740_041.StatoSCSPColumn), dt740_041.StatoSCSPColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_041.StatoSCSPColumn), Value, dt740_041.StatoSCSPColumn.ColumnName)
            End Set
        End Property


        ' ------------------------------------------------------------------------
        Public Property Sys_NumArc() As String

            ' ------------------------------------------------------------------------
            Get
                Return MyBase.GetFieldString(Me(dt740_041.Sys_NumArcColumn), dt740_041.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_041.Sys_NumArcColumn), Value, dt740_041.Sys_NumArcColumn.ColumnName)
            End Set
        End Property


        ' ------------------------------------------------------------------------
        Public Property Sys_Identity() As Int32
            ' ------------------------------------------------------------------------
            Get
                ' The stored value is filled automatically when the row is created, because the
                ' column auto-increments. The setter can overwrite it, but the new value must keep
                ' the five-column key unique or the primary key check rejects it.
                Return MyBase.GetFieldInt(Me(dt740_041.Sys_IdentityColumn), dt740_041.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                Me.SetField(Of Int32)(Me(dt740_041.Sys_IdentityColumn), Value, dt740_041.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ' ------------------------------------------------------------------------
        Public Property Sys_NumDic() As Int32
            ' ------------------------------------------------------------------------
            Get
                ' Because this column disallows nulls and has no default, this property must be
                ' set on every new row before it is added to the table.
                Return MyBase.GetFieldInt(Me(dt740_041.Sys_NumDicColumn), dt740_041.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                Me.SetField(Of Int32)(Me(dt740_041.Sys_NumDicColumn), Value, dt740_041.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
