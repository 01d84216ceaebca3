Option Explicit On
Option Strict On
Option Infer Off


Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization
Imports System.Xml

<Serializable(), System.Diagnostics.DebuggerStepThrough()> Public Class ds740_373 : Inherits DataSetBase

   ''' <summary>
   ''' Cached typed table. It is set by InitClass or InitVars, and it is what the _740_373 property
   ''' returns.
   ''' </summary>
   Private dt740_373 As _740_373DataTable

   Public Sub New()
     MyBase.New()
     InitClass()
   End Sub

   ''' <summary>
   ''' Deserialization constructor. When the serialized info carries an "XmlSchema" entry, the table
   ''' structure is rebuilt from that schema. Otherwise the default structure is built. In both
   ''' cases the row data is read afterwards by GetSerializationData.
   ''' </summary>
   Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
     Dim Schema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
     If Not Schema Is Nothing Then
       Dim ds As New DataSet
       ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(Schema)))
       ' The typed table is added under the schema's table name before Merge runs. Merge then
       ' matches it by name and fills in its columns, instead of adding a plain DataTable. This
       ' constructor of the table does not call InitClass, so the columns come only from this
       ' merge.
       If Not ds.Tables("740_373") Is Nothing Then
         Tables.Add(New _740_373DataTable(ds.Tables("740_373")))
       End If
       ' The DataSet name and the constraint setting are taken from the serialized schema rather
       ' than from InitClass's defaults.
       Me.DataSetName = ds.DataSetName
       Me.EnforceConstraints = ds.EnforceConstraints
       ' The temporary DataSet was filled only by ReadXmlSchema, so this merge brings in
       ' structure: columns and any tables missing here, because of MissingSchemaAction.Add. No
       ' rows come with it.
       Merge(ds, False, System.Data.MissingSchemaAction.Add)
       ' Must follow Merge. Before the merge, the table has no columns for InitVars to bind.
       InitVars()
     Else
       InitClass()
     End If
     ' Runs after the schema is in place, so the serialized data has matching tables and columns
     ' to load into.
     GetSerializationData(info, context)
   End Sub

   ''' <summary>
   ''' Rebinds the cached table, and through it every cached column, to the objects that are in the
   ''' DataSet now. If no table named "740_373" exists, the field becomes Nothing and the column
   ''' binding is skipped.
   ''' </summary>
   Friend Sub InitVars()
     dt740_373 = CType(Me.Tables("740_373"), _740_373DataTable)
     If Not dt740_373 Is Nothing Then
       dt740_373.InitVars()
     End If
   End Sub

   ''' <summary>
   ''' Default structure: one freshly built table, with constraints enforced. This means the unique
   ''' key on KeyPrg and Sys_NumArc is checked as rows are added.
   ''' </summary>
   Private Sub InitClass()
     Me.DataSetName = "ds740_373"
     Me.EnforceConstraints = True
     dt740_373 = New _740_373DataTable
     Tables.Add(dt740_373)
   End Sub

   ''' <summary>
   ''' Returning False keeps Tables and Relations from being serialized as properties of their own.
   ''' The schema is instead read back from the "XmlSchema" entry by the deserialization
   ''' constructor.
   ''' </summary>
   Protected Overrides Function ShouldSerializeTables() As Boolean
     Return False
   End Function

   Protected Overrides Function ShouldSerializeRelations() As Boolean
     Return False
   End Function

   ''' <summary>
   ''' Finds the first table whose runtime type is exactly objtype. A subclass of objtype does not
   ''' match. Returns Nothing when no table matches. If the matched table is not a DataTableBase,
   ''' the cast raises InvalidCastException.
   ''' </summary>
   Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
     Dim dt As DataTable

     For Each dt In Tables
       If Object.Equals(dt.GetType, objtype) Then Return CType(dt, DataTableBase)
     Next

     Return Nothing
   End Function

   Public ReadOnly Property _740_373() As _740_373DataTable
     Get
       Return dt740_373
     End Get
   End Property

   ''' <summary>
   ''' The base Clone copies only the structure. InitVars then rebinds the clone's cached table
   ''' field to the clone's own table, so the field does not point at this instance's table.
   ''' </summary>
   Public Overrides Function Clone() As DataSet
     Dim cln As ds740_373 = CType(MyBase.Clone, ds740_373)
     cln.InitVars()
     Return cln
   End Function

   ''' <summary>
   ''' Typed table for "740_373". Each column object is kept in a field, so the row properties can
   ''' index cells without looking columns up by name.
   ''' </summary>
   <System.Diagnostics.DebuggerStepThrough()> Public Class _740_373DataTable : Inherits DataTableBase : Implements System.Collections.IEnumerable

     Private dcFLAG As DataColumn
     Private dcDatVar As DataColumn
     Private dcOraVar As DataColumn
     Private dcKeyPrg As DataColumn
     Private dcDescr As DataColumn
     Private dcDataProd As DataColumn
     Private dcOrdinam As DataColumn
     Private dcCodProf As DataColumn
     Private dcNumProtTel1 As DataColumn
     Private dcNumProtTel2 As DataColumn
     Private dcAccolta As DataColumn
     Private dcSys_NumArc As DataColumn
     Private dcSys_Identity As DataColumn

     ''' <summary>
     ''' Used when building a new DataSet. InitClass creates all the columns and the key before the
     ''' base-class settings are assigned.
     ''' </summary>
     Friend Sub New()
       MyBase.New("740_373")
       InitClass()
       NomeDatabase = "TELROTRO-2025"
       YearForDbUnico = "2025"
       Schema = ""
       OrdineAggiornamento = 0
       ProgramNs = "daltadex"
     End Sub

     ''' <summary>
     ''' Used while deserializing. Only the name is taken from the given table. The columns arrive
     ''' later through the DataSet's Merge, and then InitVars binds the fields.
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
     ''' Looks each column up by name. A column that is absent leaves its field Nothing. A row
     ''' property that uses that field would then fail when it indexes the row with it.
     ''' </summary>
     Friend Sub InitVars()
       dcFLAG = MyBase.Columns("FLAG")
       dcDatVar = MyBase.Columns("DatVar")
       dcOraVar = MyBase.Columns("OraVar")
       dcKeyPrg = MyBase.Columns("KeyPrg")
       dcDescr = MyBase.Columns("Descr")
       dcDataProd = MyBase.Columns("DataProd")
       dcOrdinam = MyBase.Columns("Ordinam")
       dcCodProf = MyBase.Columns("CodProf")
       dcNumProtTel1 = MyBase.Columns("NumProtTel1")
       dcNumProtTel2 = MyBase.Columns("NumProtTel2")
       dcAccolta = MyBase.Columns("Accolta")
       dcSys_NumArc = MyBase.Columns("Sys_NumArc")
       dcSys_Identity = MyBase.Columns("Sys_Identity")
     End Sub

     Private Sub InitClass()
       dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
       dcFLAG.MaxLength = 1
       MyBase.Columns.Add(dcFLAG)
       dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
       dcDatVar.MaxLength = 6
       MyBase.Columns.Add(dcDatVar)
       dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
       dcOraVar.MaxLength = 4
       MyBase.Columns.Add(dcOraVar)
       dcKeyPrg = New DataColumn("KeyPrg", GetType(System.String), Nothing, System.Data.MappingType.Element)
       dcKeyPrg.MaxLength = 3
       ' Marks KeyPrg through an extended property. KeyPrg is also the first column of the primary
       ' key built below.
       dcKeyPrg.ExtendedProperties.Add("PK", True)
       MyBase.Columns.Add(dcKeyPrg)
       dcDescr = New DataColumn("Descr", GetType(System.String), Nothing, System.Data.MappingType.Element)
       dcDescr.MaxLength = 40
       MyBase.Columns.Add(dcDescr)
       dcDataProd = New DataColumn("DataProd", GetType(System.String), Nothing, System.Data.MappingType.Element)
       dcDataProd.MaxLength = 8
       MyBase.Columns.Add(dcDataProd)
       dcOrdinam = New DataColumn("Ordinam", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
       MyBase.Columns.Add(dcOrdinam)
       dcCodProf = New DataColumn("CodProf", GetType(System.String), Nothing, System.Data.MappingType.Element)
       dcCodProf.MaxLength = 3
       MyBase.Columns.Add(dcCodProf)
       dcNumProtTel1 = New DataColumn("NumProtTel1", GetType(System.String), Nothing, System.Data.MappingType.Element)
       dcNumProtTel1.MaxLength = 17
       MyBase.Columns.Add(dcNumProtTel1)
       dcNumProtTel2 = New DataColumn("NumProtTel2", GetType(System.String), Nothing, System.Data.MappingType.Element)
       dcNumProtTel2.MaxLength = 6
       MyBase.Columns.Add(dcNumProtTel2)
       dcAccolta = New DataColumn("Accolta", GetType(System.String), Nothing, System.Data.MappingType.Element)
       dcAccolta.MaxLength = 1
       MyBase.Columns.Add(dcAccolta)
       dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
       dcSys_NumArc.MaxLength = 3
       MyBase.Columns.Add(dcSys_NumArc)
       ' Identity column. Cells cannot be null, and values go 1, 2, 3 within this table instance.
       ' A table made through the deserialization path gets these settings only if its schema
       ' carries them.
       dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
       dcSys_Identity.AllowDBNull = False
       dcSys_Identity.AutoIncrement = True
       dcSys_Identity.AutoIncrementSeed = 1
       dcSys_Identity.AutoIncrementStep = 1
       MyBase.Columns.Add(dcSys_Identity)

       ' Composite key in the order KeyPrg, Sys_NumArc. FindByKey must pass its values in this
       ' same order.
       Dim dc(1) As DataColumn
       dc(0) = dcKeyPrg
       dc(1) = dcSys_NumArc
       ' The True argument makes this constraint the table's PrimaryKey. Rows.Find depends on
       ' that, and key cells may not be null. With constraints enforced, a second row with the
       ' same pair, for example ("001","A01") twice, raises ConstraintException.
       MyBase.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_373", dc, True))

     End Sub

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

     Public ReadOnly Property DescrColumn() As DataColumn
       Get
         Return dcDescr
       End Get
     End Property

     Public ReadOnly Property DataProdColumn() As DataColumn
       Get
         Return dcDataProd
       End Get
     End Property

     Public ReadOnly Property OrdinamColumn() As DataColumn
       Get
         Return dcOrdinam
       End Get
     End Property

     Public ReadOnly Property CodProfColumn() As DataColumn
       Get
         Return dcCodProf
       End Get
     End Property

     Public ReadOnly Property NumProtTel1Column() As DataColumn
       Get
         Return dcNumProtTel1
       End Get
     End Property

     Public ReadOnly Property NumProtTel2Column() As DataColumn
       Get
         Return dcNumProtTel2
       End Get
     End Property

     Public ReadOnly Property AccoltaColumn() As DataColumn
       Get
         Return dcAccolta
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

     ''' <summary>
     ''' Counts every row in Rows, including rows marked as deleted.
     ''' </summary>
     Public ReadOnly Property Count() As Integer
       Get
         Return MyBase.Rows.Count
       End Get
     End Property

     ''' <summary>
     ''' Indexes Rows by position, so an index outside 0 to Count-1 raises an exception. The cast
     ''' succeeds because NewRowFromBuilder creates every row as _740_373Row.
     ''' </summary>
     Public Default ReadOnly Property Item(ByVal index As Integer) As _740_373Row
       Get
         Return CType(MyBase.Rows(index), _740_373Row)
       End Get
     End Property

     ''' <summary>
     ''' As with the DataSet clone, the column fields of the copy must be rebound to the copy's own
     ''' columns.
     ''' </summary>
     Public Overrides Function Clone() As DataTable
       Dim cln As _740_373DataTable = CType(MyBase.Clone, _740_373DataTable)
       cln.InitVars()
       Return cln
     End Function

     ''' <summary>
     ''' The new row is detached and stays outside Rows until Add_740_373Row is called. The
     ''' auto-increment Sys_Identity value is assigned when the row is created.
     ''' </summary>
     Public Function New_740_373Row() As _740_373Row
       Return CType(MyBase.NewRow, _740_373Row)
     End Function

     ''' <summary>
     ''' Removes the row from Rows completely, without marking it as deleted.
     ''' </summary>
     Public Sub Remove_740_373Row(ByVal row As _740_373Row)
       MyBase.Rows.Remove(row)
     End Sub

     ''' <summary>
     ''' This is where the primary-key and null checks on KeyPrg and Sys_NumArc run. If they fail,
     ''' the row is not added.
     ''' </summary>
     Public Sub Add_740_373Row(ByVal row As _740_373Row)
       MyBase.Rows.Add(row)
     End Sub

     ''' <summary>
     ''' Lets For Each run over the rows directly. Each item is a _740_373Row.
     ''' </summary>
     Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
       Return MyBase.Rows.GetEnumerator
     End Function

     ''' <summary>
     ''' Every row created by NewRow or by loading data is a _740_373Row. The casts in Item and
     ''' New_740_373Row rely on this.
     ''' </summary>
     Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
       Return New _740_373Row(builder)
     End Function

     Protected Overrides Function GetRowType() As System.Type
       Return GetType(_740_373Row)
     End Function

     ''' <summary>
     ''' Rows.Find uses the primary key set in InitClass. It returns Nothing when no row has this
     ''' KeyPrg and Sys_NumArc pair. A table built from a schema without that key raises
     ''' MissingPrimaryKeyException here.
     ''' </summary>
     Public Function FindByKey(ByVal KeyPrg As System.String, ByVal Sys_NumArc As System.String) As _740_373Row

       Return CType(Me.Rows.Find(New Object() {KeyPrg, Sys_NumArc}), _740_373Row)
     End Function

   End Class

   ''' <summary>
   ''' Typed row. Every property follows the same pattern: take the cached column, read the cell,
   ''' convert it through a base helper, and write the cell back.
   ''' </summary>
   <System.Diagnostics.DebuggerStepThrough()> Public Class _740_373Row : Inherits DataRowBase

     Private dt740_373 As _740_373DataTable

     ''' <summary>
     ''' Caches the owning table. The row properties use it to reach the column fields, so that
     ''' table's InitVars or InitClass must already have run.
     ''' </summary>
     Friend Sub New(ByVal rb As DataRowBuilder)
       MyBase.New(rb)
       dt740_373 = CType(Me.Table, _740_373DataTable)
     End Sub

     ''' <summary>
     ''' Gets the cell as a String through GetFieldString. The column name is passed along with the
     ''' raw value.
     ''' </summary>
     Public Property FLAG() As String
       Get

         Dim col As DataColumn = dt740_373.FLAGColumn
         Dim objval As Object = Me.Item(col)
         Dim val As String = GetFieldString(objval, dt740_373.FLAGColumn.ColumnName)
         ' The getter writes objval back to the row only when it no longer matches the cell,
         ' so a plain read of a field does not go through the row's write path.
         If Not Object.Equals(Me.Item(col), objval) Then Me.Item(col) = objval
         Return val
       End Get
       Set(ByVal Value As String)

         ' The cell ends up holding objval as it stands after SetField. Unlike the getter, the
         ' setter always writes, even when the value has not changed.
         Dim col As DataColumn = dt740_373.FLAGColumn
         Dim objval As Object = Me.Item(col)
         SetField(objval, Value, dt740_373.FLAGColumn.ColumnName)
         Me.Item(col) = objval
       End Set
     End Property

     Public Property DatVar() As String
       Get

         Dim col As DataColumn = dt740_373.DatVarColumn
         Dim objval As Object = Me.Item(col)
         Dim val As String = GetFieldString(objval, dt740_373.DatVarColumn.ColumnName)
         If Not Object.Equals(Me.Item(col), objval) Then Me.Item(col) = objval
         Return val
       End Get
       Set(ByVal Value As String)

         Dim col As DataColumn = dt740_373.DatVarColumn
         Dim objval As Object = Me.Item(col)
         SetField(objval, Value, dt740_373.DatVarColumn.ColumnName)
         Me.Item(col) = objval
       End Set
     End Property

     Public Property OraVar() As String
       Get

         Dim col As DataColumn = dt740_373.OraVarColumn
         Dim objval As Object = Me.Item(col)
         Dim val As String = GetFieldString(objval, dt740_373.OraVarColumn.ColumnName)
         If Not Object.Equals(Me.Item(col), objval) Then Me.Item(col) = objval
         Return val
       End Get
       Set(ByVal Value As String)

         Dim col As DataColumn = dt740_373.OraVarColumn
         Dim objval As Object = Me.Item(col)
         SetField(objval, Value, dt740_373.OraVarColumn.ColumnName)
         Me.Item(col) = objval
       End Set
     End Property

     Public Property KeyPrg() As String
       Get

         Dim col As DataColumn = dt740_373.KeyPrgColumn
         Dim objval As Object = Me.Item(col)
         Dim val As String = GetFieldString(objval, dt740_373.KeyPrgColumn.ColumnName)
         If Not Object.Equals(Me.Item(col), objval) Then Me.Item(col) = objval
         Return val
       End Get
       Set(ByVal Value As String)

         Dim col As DataColumn = dt740_373.KeyPrgColumn
         Dim objval As Object = Me.Item(col)
         SetField(objval, Value, dt740_373.KeyPrgColumn.ColumnName)
         Me.Item(col) = objval
       End Set
     End Property

     Public Property Descr() As String
       Get

         Dim col As DataColumn = dt740_373.DescrColumn
         Dim objval As Object = Me.Item(col)
         Dim val As String = GetFieldString(objval, dt740_373.DescrColumn.ColumnName)
         If Not Object.Equals(Me.Item(col), objval) Then Me.Item(col) = objval
         Return val
       End Get
       Set(ByVal Value As String)

         Dim col As DataColumn = dt740_373.DescrColumn
         Dim objval As Object = Me.Item(col)
         SetField(objval, Value, dt740_373.DescrColumn.ColumnName)
         Me.Item(col) = objval
       End Set
     End Property

     Public Property DataProd() As String
       Get

         Dim col As DataColumn = dt740_373.DataProdColumn
         Dim objval As Object = Me.Item(col)
         Dim val As String = GetFieldString(objval, dt740_373.DataProdColumn.ColumnName)
         If Not Object.Equals(Me.Item(col), objval) Then Me.Item(col) = objval
         Return val
       End Get
       Set(ByVal Value As String)

         Dim col As DataColumn = dt740_373.DataProdColumn
         Dim objval As Object = Me.Item(col)
         SetField(objval, Value, dt740_373.DataProdColumn.ColumnName)
         Me.Item(col) = objval
       End Set
     End Property

     ''' <summary>
     ''' The only property with a value check. Values come back as Short through GetFieldShort.
     ''' </summary>
     Public Property Ordinam() As Short
       Get

         Dim col As DataColumn = dt740_373.OrdinamColumn
         Dim objval As Object = Me.Item(col)
         Dim val As Short = GetFieldShort(objval, dt740_373.OrdinamColumn.ColumnName)
         If Not Object.Equals(Me.Item(col), objval) Then Me.Item(col) = objval
         Return val
       End Get
       Set(ByVal Value As Short)
         '<COMBOBOX>
         If Not "0|1|2".Contains(Value.ToString) Then
           ' The check is a substring test on "0|1|2". A multi-digit number would need "|" in its
           ' text, so only 0, 1 and 2 pass; for example 12 and -1 both fail. A rejected value
           ' shows this message and returns. The cell keeps its old value, and no exception
           ' reaches the caller.
           MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Ordinam della tabella 740_373", Value.ToString))
           Return
         End If
         '</COMBOBOX>
         Dim col As DataColumn = dt740_373.OrdinamColumn
         ' Reached only for 0, 1 or 2. From here the write follows the same SetField pattern as
         ' the other properties.
         Dim objval As Object = Me.Item(col)
         SetField(objval, Value, dt740_373.OrdinamColumn.ColumnName)
         Me.Item(col) = objval
       End Set
     End Property

     Public Property CodProf() As String
       Get

         Dim col As DataColumn = dt740_373.CodProfColumn
         Dim objval As Object = Me.Item(col)
         Dim val As String = GetFieldString(objval, dt740_373.CodProfColumn.ColumnName)
         If Not Object.Equals(Me.Item(col), objval) Then Me.Item(col) = objval
         Return val
       End Get
       Set(ByVal Value As String)

         Dim col As DataColumn = dt740_373.CodProfColumn
         Dim objval As Object = Me.Item(col)
         SetField(objval, Value, dt740_373.CodProfColumn.ColumnName)
         Me.Item(col) = objval
       End Set
     End Property

     Public Property NumProtTel1() As String
       Get

         Dim col As DataColumn = dt740_373.NumProtTel1Column
         Dim objval As Object = Me.Item(col)
         Dim val As String = GetFieldString(objval, dt740_373.NumProtTel1Column.ColumnName)
         If Not Object.Equals(Me.Item(col), objval) Then Me.Item(col) = objval
         Return val
       End Get
       Set(ByVal Value As String)

         Dim col As DataColumn = dt740_373.NumProtTel1Column
         Dim objval As Object = Me.Item(col)
         SetField(objval, Value, dt740_373.NumProtTel1Column.ColumnName)
         Me.Item(col) = objval
       End Set
     End Property

     Public Property NumProtTel2() As String
       Get

         Dim col As DataColumn = dt740_373.NumProtTel2Column
         Dim objval As Object = Me.Item(col)
         Dim val As String = GetFieldString(objval, dt740_373.NumProtTel2Column.ColumnName)
         If Not Object.Equals(Me.Item(col), objval) Then Me.Item(col) = objval
         Return val
       End Get
       Set(ByVal Value As String)

         Dim col As DataColumn = dt740_373.NumProtTel2Column
         Dim objval As Object = Me.Item(col)
         SetField(objval, Value, dt740_373.NumProtTel2Column.ColumnName)
         Me.Item(col) = objval
       End Set
     End Property

     Public Property Accolta() As String
       Get

         Dim col As DataColumn = dt740_373.AccoltaColumn
         Dim objval As Object = Me.Item(col)
         Dim val As String = GetFieldString(objval, dt740_373.AccoltaColumn.ColumnName)
         If Not Object.Equals(Me.Item(col), objval) Then Me.Item(col) = objval
         Return val
       End Get
       Set(ByVal Value As String)

         Dim col As DataColumn = dt740_373.AccoltaColumn
         Dim objval As Object = Me.Item(col)
         SetField(objval, Value, dt740_373.AccoltaColumn.ColumnName)
         Me.Item(col) = objval
       End Set
     End Property

     Public Property Sys_NumArc() As String
       Get

         Dim col As DataColumn = dt740_373.Sys_NumArcColumn
         Dim objval As Object = Me.Item(col)
         Dim val As String = GetFieldString(objval, dt740_373.Sys_NumArcColumn.ColumnName)
         If Not Object.Equals(Me.Item(col), objval) Then Me.Item(col) = objval
         Return val
       End Get
       Set(ByVal Value As String)

         Dim col As DataColumn = dt740_373.Sys_NumArcColumn
         Dim objval As Object = Me.Item(col)
         SetField(objval, Value, dt740_373.Sys_NumArcColumn.ColumnName)
         Me.Item(col) = objval
       End Set
     End Property

     ''' <summary>
     ''' Holds the auto-increment value, read through GetFieldInt. Unlike the key columns, it is not
     ''' part of the primary key, so it does not affect FindByKey.
     ''' </summary>
     Public Property Sys_Identity() As Integer
       Get

         Dim col As DataColumn = dt740_373.Sys_IdentityColumn
         Dim objval As Object = Me.Item(col)
         Dim val As Integer = GetFieldInt(objval, dt740_373.Sys_IdentityColumn.ColumnName)
         If Not Object.Equals(Me.Item(col), objval) Then Me.Item(col) = objval
         Return val
       End Get
       Set(ByVal Value As Integer)

         Dim col As DataColumn = dt740_373.Sys_IdentityColumn
         Dim objval As Object = Me.Item(col)
         SetField(objval, Value, dt740_373.Sys_IdentityColumn.ColumnName)
         Me.Item(col) = objval
       End Set
     End Property

   End Class

 End Class
