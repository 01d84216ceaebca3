' Defines a serializable typed DataSet holding one table, "740_104", with a nested table class
' that builds seventeen columns and a six-column primary key, and a nested row class that exposes
' each column as a typed property. A new instance builds its schema directly through InitClass. A
' deserialized instance rebuilds the schema from the XML schema carried in the serialization
' stream, then merges it in. The table and its columns are cached in fields, so every path that
' does not run InitClass (deserialization, Clone) must call InitVars afterwards to rebind them.
' Row properties read and write through the table's cached columns using the field helpers of
' DataRowBase.
Option Strict Off
Option Explicit On

Imports System.Data
Imports System.Xml
Imports System.IO
Imports System.Runtime.Serialization
Imports System.ComponentModel

Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(),
   DebuggerStepThrough()> _
Public Class ds740_104
   Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the single typed table; the _740_104 property returns it, so it must
    ''' track whatever table currently sits in Tables.
    ''' </summary>
    Private dt740_104 As _740_104DataTable

   Public Sub New()

      MyBase.New()

      InitClass()

   End Sub

   ''' <summary>
   ''' Deserialization constructor: the schema comes from the "XmlSchema" entry, and the row data is
   ''' then loaded by GetSerializationData at the end, after the tables exist.
   ''' </summary>
   Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)

      Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), System.String)
      ' When the stream carries no schema, the class falls back to the same fresh schema a normal
      ' construction builds.
      If Not strSchema Is Nothing Then
         Dim dsTemp As New DataSet()
         dsTemp.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
         If Not (dsTemp.Tables("740_104") Is Nothing) Then
            ' The wrapping constructor copies only the table name, so the typed table starts with
            ' no columns; the Merge below supplies them from dsTemp.
            MyBase.Tables.Add(New _740_104DataTable(dsTemp.Tables("740_104")))
         End If


         Me.DataSetName = dsTemp.DataSetName
         Me.EnforceConstraints = dsTemp.EnforceConstraints
         ' MissingSchemaAction.Add copies dsTemp's columns and constraints into the matching table
         ' by name, and preserveChanges False lets the incoming schema win.
         Me.Merge(dsTemp, False, System.Data.MissingSchemaAction.Add)
         ' Needed after the Merge because the column fields of the typed table were never set by
         ' InitClass on this path.
         InitVars()
      Else
         InitClass()
      End If

      GetSerializationData(info, context)

   End Sub

   ''' <summary>
   ''' Rebinds the cached table field by name, then asks the table to rebind its column fields. If
   ''' no "740_104" table exists, the field becomes Nothing and the table step is skipped.
   ''' </summary>
   Friend Sub InitVars()

      Me.dt740_104 = CType(Tables("740_104"), _740_104DataTable)

      If Not Me.dt740_104 Is Nothing Then
         Me.dt740_104.InitVars()
      End If

   End Sub

   ''' <summary>
   ''' Builds a fresh schema: one typed table whose constructor creates every column and the key
   ''' constraint. EnforceConstraints True makes the unique key checked on every add or edit.
   ''' </summary>
   Private Sub InitClass()

      DataSetName = "ds740_104"
      EnforceConstraints = True

      dt740_104 = New _740_104DataTable()
      MyBase.Tables.Add(dt740_104)

   End Sub

   ''' <summary>
   ''' Returning False keeps design-time serialization from writing Tables and Relations out; the
   ''' table is rebuilt by code instead.
   ''' </summary>
   Protected Overrides Function ShouldSerializeTables() As Boolean

      Return False

   End Function

   ''' <summary>
   ''' Same as ShouldSerializeTables: relations are not persisted through design-time serialization.
   ''' </summary>
   Protected Overrides Function ShouldSerializeRelations() As Boolean

      Return False

   End Function

   ''' <summary>
   ''' Compares exact runtime types with Is, so a table of a subclass of objtype does not match.
   ''' Returns the first match in Tables order, or Nothing when none matches or the collection is
   ''' empty.
   ''' </summary>
   Public Overloads Function GetTabellaByType(ByVal objtype As Type) As DataTableBase

      Dim dt As DataTable

      For Each dt In Tables
         If dt.GetType Is objtype Then
            Return dt
         End If
      Next

      Return Nothing

   End Function

   Public Overloads ReadOnly Property _740_104() As _740_104DataTable
      Get
         Return dt740_104
      End Get
   End Property
   ''' <summary>
   ''' The base Clone copies the schema into a new ds740_104. InitVars then points the clone's
   ''' cached table field at the clone's own table rather than leaving it unset.
   ''' </summary>
   Public Overrides Function Clone() As DataSet

      Dim cln As ds740_104 = CType(MyBase.Clone, ds740_104)

      cln.InitVars()

      Return cln

   End Function


    ''' <summary>
    ''' Typed table for "740_104": it holds one cached DataColumn field per column, builds them in
    ''' InitClass, and produces _740_104Row instances for every new row.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _740_104DataTable
        Inherits DataTableBase
        Implements IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiavePadreMov As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcCalcolo As DataColumn
        Private dcCodFis As DataColumn
        Private dcQuota As DataColumn
        Private dcReddito As DataColumn
        Private dcImposta As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Used when building a fresh schema; the columns are created here by InitClass. The
        ''' property values set below match those set by the other constructor, so a change to one
        ''' should be copied to the other.
        ''' </summary>
        Friend Sub New()
            MyBase.New("740_104")

            InitClass()

            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"

        End Sub

        ''' <summary>
        ''' Used on the deserialization path; it takes only the name of the source table, and its
        ''' columns arrive later through DataSet.Merge followed by InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"

        End Sub

        ''' <summary>
        ''' Looks each column up by name. The DataColumnCollection indexer returns Nothing for a
        ''' missing name, so a column absent from a deserialized schema leaves its field Nothing,
        ''' and the matching row property then fails on use.
        ''' </summary>
        Friend Sub InitVars()

            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiavePadreMov = MyBase.Columns("ChiavePadreMov")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
            Me.dcCalcolo = MyBase.Columns("Calcolo")
            Me.dcCodFis = MyBase.Columns("CodFis")
            Me.dcQuota = MyBase.Columns("Quota")
            Me.dcReddito = MyBase.Columns("Reddito")
            Me.dcImposta = MyBase.Columns("Imposta")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")

        End Sub

        ''' <summary>
        ''' Creates every column in a fixed order. MaxLength on string columns makes the DataColumn
        ''' reject longer values; for example, a 17-character string set into CodFis (limit 16)
        ''' raises an exception.
        ''' </summary>
        Private Sub InitClass()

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
            ' The five Chiave columns carry a "PK" extended property for the base classes;
            ' Sys_NumArc is not tagged, although it is part of the key constraint below.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)

            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)

            Me.dcChiavePadreMov = New DataColumn("ChiavePadreMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreMov.MaxLength = 4
            Me.dcChiavePadreMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreMov)

            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)

            Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveMov)

            ' Calcolo has no length limit, but its row setter accepts only 0 and 1.
            Me.dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcolo)

            Me.dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFis.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFis)

            Me.dcQuota = New DataColumn("Quota", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcQuota)

            Me.dcReddito = New DataColumn("Reddito", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcReddito)

            Me.dcImposta = New DataColumn("Imposta", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImposta)

            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)

            ' The auto-increment counter starts at 1 and steps by 1, so the first three rows added
            ' get 1, 2 and 3 unless the value is set explicitly.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)

            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' There is no default value, so a row added without Sys_NumDic set is rejected as
            ' null.
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)

            ' The final True makes this the table's primary key, in the column order used by
            ' FindByKey. Two rows with equal values in all six columns cannot coexist while
            ' constraints are enforced.
            MyBase.Constraints.Add(New UniqueConstraint("Uqc740_104", New System.Data.DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiavePadreMov, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, True))

        End Sub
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

        Public ReadOnly Property ChiavePadreMovColumn() As DataColumn
            Get
                Return Me.dcChiavePadreMov
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return Me.dcCalcolo
            End Get
        End Property

        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return Me.dcCodFis
            End Get
        End Property

        Public ReadOnly Property QuotaColumn() As DataColumn
            Get
                Return Me.dcQuota
            End Get
        End Property

        Public ReadOnly Property RedditoColumn() As DataColumn
            Get
                Return Me.dcReddito
            End Get
        End Property

        Public ReadOnly Property ImpostaColumn() As DataColumn
            Get
                Return Me.dcImposta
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

        ''' <summary>
        ''' Counts every row in the collection, including those in the Deleted state.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast succeeds because NewRowFromBuilder makes every row a _740_104Row. An index
        ''' outside 0 to Count-1 raises an exception.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _740_104Row
            Get
                Return CType(MyBase.Rows(index), _740_104Row)
            End Get
        End Property

        ''' <summary>
        ''' Rebinds the column fields on the clone, because the base Clone copies the columns but
        ''' not this class's cached fields.
        ''' </summary>
        Public Overrides Function Clone() As DataTable

            Dim clnDt740_104 As _740_104DataTable

            clnDt740_104 = CType(MyBase.Clone(), _740_104DataTable)

            clnDt740_104.InitVars()

            Return clnDt740_104

        End Function

        ''' <summary>
        ''' The returned row is detached. Defaults and the next Sys_Identity value are applied, but
        ''' the key constraint is checked only when Add_740_104Row inserts it.
        ''' </summary>
        Public Function New_740_104Row() As _740_104Row

            Return CType(MyBase.NewRow(), _740_104Row)

        End Function

        ''' <summary>
        ''' Removes the row from the collection outright instead of marking it Deleted, so there is
        ''' no deleted row left to carry into a later update.
        ''' </summary>
        Public Sub Remove_740_104Row(ByVal row As _740_104Row)

            MyBase.Rows.Remove(row)

        End Sub

        ''' <summary>
        ''' This is where the constraints apply: a duplicate six-column key or a null Sys_NumDic
        ''' makes the add throw, and the row is not inserted.
        ''' </summary>
        Public Sub Add_740_104Row(ByVal row As _740_104Row)

            MyBase.Rows.Add(row)

        End Sub

        ''' <summary>
        ''' Enumerates the rows as untyped objects, so callers using For Each must cast each item to
        ''' _740_104Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements IEnumerable.GetEnumerator

            Return MyBase.Rows.GetEnumerator()

        End Function
        ''' <summary>
        ''' Every row the table creates, through NewRow or when loading data, comes from here, which
        ''' is what makes the casts in Item and FindByKey valid.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow

            Return New _740_104Row(builder)

        End Function

        Protected Overrides Function GetRowType() As System.Type

            Return GetType(_740_104Row)

        End Function

        ''' <summary>
        ''' The values must be passed in the primary key's column order. The method returns Nothing
        ''' when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiavePadreMov As System.String, ByVal ChiaveCustom As System.String, ByVal ChiaveMov As System.String, ByVal Sys_NumArc As System.String) As _740_104Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_104Row)
        End Function
    End Class

    ''' <summary>
    ''' Typed row: each property reads or writes the column through the table's cached DataColumn,
    ''' passing the column name along to the DataRowBase helpers.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _740_104Row
        Inherits DataRowBase

        ''' <summary>
        ''' Cached once from the row's owning table, so every accessor depends on that table's
        ''' column fields having been bound.
        ''' </summary>
        Private dt740_104 As _740_104DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            Me.dt740_104 = CType(Me.Table, _740_104DataTable)

        End Sub
        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_104.FLAGColumn), Me.dt740_104.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_104.FLAGColumn), Value, Me.dt740_104.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_104.DatVarColumn), Me.dt740_104.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_104.DatVarColumn), Value, Me.dt740_104.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_104.OraVarColumn), Me.dt740_104.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_104.OraVarColumn), Value, Me.dt740_104.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_104.FlagEditColumn), Me.dt740_104.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_104.FlagEditColumn), Value, Me.dt740_104.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_104.ChiavePadreDicColumn), Me.dt740_104.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_104.ChiavePadreDicColumn), Value, Me.dt740_104.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_104.ChiavePadreCustomColumn), Me.dt740_104.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_104.ChiavePadreCustomColumn), Value, Me.dt740_104.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreMov() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_104.ChiavePadreMovColumn), Me.dt740_104.ChiavePadreMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_104.ChiavePadreMovColumn), Value, Me.dt740_104.ChiavePadreMovColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_104.ChiaveCustomColumn), Me.dt740_104.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_104.ChiaveCustomColumn), Value, Me.dt740_104.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_104.ChiaveMovColumn), Me.dt740_104.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_104.ChiaveMovColumn), Value, Me.dt740_104.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Calcolo is stored as Int16 and read back through GetFieldShort.
        ''' </summary>
        Public Property Calcolo() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_104.CalcoloColumn), Me.dt740_104.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal value As Short)

                ' The value's text is looked for inside "0|1". For example, 1 gives "1", which is
                ' found, so it is stored; 2 gives "2" and 10 gives "10", neither of which is
                ' found. Only 0 and 1 pass.
                If Not "0|1".Contains(value.ToString) Then

                    ' A rejected value only shows a message box, and the field keeps its old
                    ' value. No exception reaches the caller.
                    MsgBox($"Il valore {value.ToString} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 740_104")

                Else

                    MyBase.SetField(MyBase.Item(Me.dt740_104.CalcoloColumn), value, Me.dt740_104.CalcoloColumn.ColumnName)

                End If

            End Set
        End Property

        Public Property CodFis() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_104.CodFisColumn), Me.dt740_104.CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_104.CodFisColumn), Value, Me.dt740_104.CodFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless getter always passes False for the negative flag; the indexed overload
        ''' below lets callers pass their own flag.
        ''' </summary>
        Public Property Quota() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_104.QuotaColumn), Me.dt740_104.QuotaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(MyBase.Item(Me.dt740_104.QuotaColumn), Value, Me.dt740_104.QuotaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same read as Quota, but with the caller's bolNegative forwarded to GetFieldDec.
        ''' </summary>
        Public ReadOnly Property Quota(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_104.QuotaColumn), Me.dt740_104.QuotaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reddito is stored as Int64. The plain getter passes False as the negative flag, just
        ''' like Quota.
        ''' </summary>
        Public Property Reddito() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_104.RedditoColumn), Me.dt740_104.RedditoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_104.RedditoColumn), Value, Me.dt740_104.RedditoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Forwards the caller's bolNegative to GetFieldlong; otherwise it reads the same column as
        ''' the plain getter.
        ''' </summary>
        Public ReadOnly Property Reddito(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_104.RedditoColumn), Me.dt740_104.RedditoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Imposta follows the same Int64 read/write pattern as Reddito, with False as the default
        ''' negative flag.
        ''' </summary>
        Public Property Imposta() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_104.ImpostaColumn), Me.dt740_104.ImpostaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(MyBase.Item(Me.dt740_104.ImpostaColumn), Value, Me.dt740_104.ImpostaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload of Imposta that forwards the caller's bolNegative.
        ''' </summary>
        Public ReadOnly Property Imposta(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dt740_104.ImpostaColumn), Me.dt740_104.ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is the sixth primary key column, so changing it on a row already in the table
        ''' is checked against the unique key.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dt740_104.Sys_NumArcColumn), Me.dt740_104.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(MyBase.Item(Me.dt740_104.Sys_NumArcColumn), Value, Me.dt740_104.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The setter can overwrite the auto-incremented value, and nothing in this column checks
        ''' the result for uniqueness.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(MyBase.Item(Me.dt740_104.Sys_IdentityColumn), Me.dt740_104.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(MyBase.Item(Me.dt740_104.Sys_IdentityColumn), Value, Me.dt740_104.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This column refuses null, so it must be set before the row is added to the table.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(MyBase.Item(Me.dt740_104.Sys_NumDicColumn), Me.dt740_104.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(MyBase.Item(Me.dt740_104.Sys_NumDicColumn), Value, Me.dt740_104.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class


End Class
