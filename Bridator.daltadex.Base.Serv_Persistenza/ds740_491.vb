' Defines a typed ADO.NET DataSet with a single table named 740_491, plus its typed table and row
' classes, built on the framework's DataSetBase, DataTableBase and DataRowBase. The dataset gets
' its table in one of two ways: InitClass builds it from scratch, or, on deserialization, it is
' rebuilt from an XML schema string and merged in. Either way the dataset and table fields end up
' pointing at the live table and column objects. The table defines twenty length-limited string
' columns, two integer columns and a five-column primary key that FindByKey searches. Row
' accessors read through the table's cached column fields, so InitClass or InitVars must run
' before any row is used.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization

''' <summary>
''' DebuggerStepThrough makes the debugger step over this class and the nested ones marked the same
''' way, so breakpoints have to be set explicitly inside them.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> Public Class ds740_491
	Inherits DataSetBase


#Region " Class Member Declarations "

  ''' <summary>
  ''' Typed reference to the table held in Tables. It is set by InitClass or InitVars and stays
  ''' Nothing if a deserialized schema had no 740_491 table.
  ''' </summary>
  Private dt740_491 As _740_491DataTable

#End Region

#Region " Costruttori "


  ''' <summary>
  ''' Builds a new, empty dataset with the full schema: InitClass creates the table and all its
  ''' columns and constraints.
  ''' </summary>
  Public Sub New()
    MyBase.New()
    InitClass()
  End Sub


  ''' <summary>
  ''' Deserialization constructor. The schema comes from the "XmlSchema" entry and the data from
  ''' GetSerializationData at the end, so the table must exist before that last call.
  ''' </summary>
  Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
    MyBase.New()

    Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

    ' A missing schema entry falls back to InitClass, which gives the standard schema before any
    ' data is read.
    If Not (strSchema Is Nothing) Then

      Dim ds As New DataSet
      ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

      ' The typed table constructor that takes a DataTable copies only the name, so the new table
      ' starts without columns. The Merge below, with MissingSchemaAction.Add, then adds the
      ' schema's columns and constraints to it, because Merge matches tables by name.
      If Not (ds.Tables("740_491") Is Nothing) Then _
                    tables.add(New _740_491DataTable(ds.Tables("740_491")))

      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      ' Merging with preserveChanges False copies the schema from the temporary dataset into this
      ' one, including any tables other than 740_491.
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

      ' Columns now exist only because of the merge, so the cached column fields are bound by name
      ' here instead of being created by InitClass.
      InitVars()

    Else
      InitClass()
    End If
    Me.GetSerializationData(info, context)
  End Sub

#End Region

#Region " Metodi "


  ''' <summary>
  ''' Rebinds the dataset field and the table's column fields to objects that already exist in
  ''' Tables. It is used after a merge-based deserialization and after Clone, where InitClass has
  ''' not produced the live objects.
  ''' </summary>
  Friend Sub InitVars()
    Me.dt740_491 = CType(Me.Tables("740_491"), _740_491DataTable)

    ' Without this guard, a dataset whose schema lacked the table would fail with a null reference
    ' here.
    If (Not Me.dt740_491 Is Nothing) Then _
      Me.dt740_491.InitVars()
  End Sub

  ''' <summary>
  ''' Sets up a fresh dataset. Constraints are enforced, so the unique key built by the table's
  ''' InitClass is checked as soon as rows are added.
  ''' </summary>
  Private Sub InitClass()

    Me.DataSetName = "ds740_491"
    Me.EnforceConstraints = True

    Me.dt740_491 = New _740_491DataTable()
    Tables.Add(Me.dt740_491)
  End Sub


  ''' <summary>
  ''' Returning False keeps Tables out of the designer's property serialization. The schema is
  ''' always rebuilt by InitClass or from the serialized XML schema.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Same as above for Relations. This dataset defines no relations of its own.
  ''' </summary>
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Returns the first table whose runtime type is exactly objtype. Subclasses and base types do
  ''' not match, because Equals compares the Type objects. It returns Nothing when no table matches.
  ''' </summary>
  Public Overloads Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
    Dim t As DataTable

    For Each t In Me.Tables
      If t.GetType().Equals(objtype) Then Return CType(t, DataTableBase)
    Next

    Return Nothing
  End Function
#End Region

#Region " Accessori "


	''' <summary>
	''' Typed access to the table, for example ds._740_491.FindByKey(...). It is Nothing if
	''' deserialization produced no such table.
	''' </summary>
	Public ReadOnly Property _740_491() As _740_491DataTable
		Get
			Return Me.dt740_491
		End Get
	End Property

#End Region

#Region " Clone "

  ''' <summary>
  ''' MyBase.Clone returns an object of this same type with a copied schema but no data. InitVars is
  ''' needed so the clone's fields point at the clone's own table and columns, not at this
  ''' dataset's.
  ''' </summary>
  Public Overrides Function Clone() As DataSet
    Dim clone740_491 As ds740_491 = CType(MyBase.Clone, ds740_491)
    clone740_491.InitVars()
    Return clone740_491
  End Function

#End Region

#Region " 740_491 DataTable "
	''' <summary>
	''' Typed table over rows of type _740_491Row. Each column is created once, cached in a field
	''' and exposed through a read-only ...Column property that the row accessors use.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> Public Class _740_491DataTable
		Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
		Implements System.Collections.IEnumerable

#Region " Declarations "

		Private dcFLAG As DataColumn

		Private dcDatVar As DataColumn

		Private dcOraVar As DataColumn

		Private dcFlagEdit As DataColumn

		Private dcChiavePadreDic As DataColumn

		Private dcChiavePadreCustom As DataColumn

		Private dcChiaveCustom As DataColumn

		Private dcChiaveMov As DataColumn

		Private dcCodComDom As DataColumn

		Private dcComDom As DataColumn

		Private dcCapDom As DataColumn

		Private dcTipoDom As DataColumn

		Private dcIndDom As DataColumn

		Private dcNumCivDom As DataColumn

		Private dcFrazDom As DataColumn

		Private dcCodEstDom As DataColumn

		Private dcStatoFedDom As DataColumn

		Private dcLocEstDom As DataColumn

		Private dcIndEstDom As DataColumn

		Private dcSys_NumArc As DataColumn

		Private dcSys_Identity As DataColumn

		Private dcSys_NumDic As DataColumn

#End Region

#Region " Costruttori "

		''' <summary>
		''' Used by the dataset's InitClass. It builds all columns and the key, then sets the
		''' framework properties the base class uses to locate and order persistence.
		''' </summary>
		Friend Sub New()
			MyBase.New("740_491")
			Me.InitClass()

			Me.NomeDatabase = "BNSTUDIO-2023"
			Me.YearForDbUnico = "2023"
			Me.Schema = ""
			Me.OrdineAggiornamento = 0
			Me.ProgramNs = "daltadex"
		End Sub

		''' <summary>
		''' Used only during deserialization. It does not call InitClass, because the merge that
		''' follows supplies the columns; the framework properties are set to the same values as in
		''' the other constructor.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)

			Me.NomeDatabase = "BNSTUDIO-2023"
			Me.YearForDbUnico = "2023"
			Me.Schema = ""
			Me.OrdineAggiornamento = 0
			Me.ProgramNs = "daltadex"
		End Sub

#End Region

#Region " Metodi "

		''' <summary>
		''' Looks each column up by name. Any name missing from a merged schema leaves its field
		''' Nothing, and so leaves its ...Column property Nothing too.
		''' </summary>
		Friend Sub InitVars()
			Me.dcFLAG = MyBase.Columns("FLAG")

			Me.dcDatVar = MyBase.Columns("DatVar")

			Me.dcOraVar = MyBase.Columns("OraVar")

			Me.dcFlagEdit = MyBase.Columns("FlagEdit")

			Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")

			Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")

			Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")

			Me.dcChiaveMov = MyBase.Columns("ChiaveMov")

			Me.dcCodComDom = MyBase.Columns("CodComDom")

			Me.dcComDom = MyBase.Columns("ComDom")

			Me.dcCapDom = MyBase.Columns("CapDom")

			Me.dcTipoDom = MyBase.Columns("TipoDom")

			Me.dcIndDom = MyBase.Columns("IndDom")

			Me.dcNumCivDom = MyBase.Columns("NumCivDom")

			Me.dcFrazDom = MyBase.Columns("FrazDom")

			Me.dcCodEstDom = MyBase.Columns("CodEstDom")

			Me.dcStatoFedDom = MyBase.Columns("StatoFedDom")

			Me.dcLocEstDom = MyBase.Columns("LocEstDom")

			Me.dcIndEstDom = MyBase.Columns("IndEstDom")

			Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")

			Me.dcSys_Identity = MyBase.Columns("Sys_Identity")

			Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")

		End Sub

		''' <summary>
		''' Creates the columns in a fixed order, then the key constraint. The constraint refers to
		''' the column fields, so it must come after them. Assigning a string longer than MaxLength
		''' fails with an exception; for example, a 6-character value in CapDom, whose limit is 5,
		''' is rejected.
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
			' The "PK" extended property is metadata read elsewhere. What actually enforces
			' uniqueness is the constraint at the end of this method, and that constraint also
			' includes Sys_NumArc, which carries no such flag.
			Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(Me.dcChiavePadreDic)

			Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChiavePadreCustom.MaxLength = 3
			Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(Me.dcChiavePadreCustom)

			Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChiaveCustom.MaxLength = 3
			Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(Me.dcChiaveCustom)

			Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChiaveMov.MaxLength = 4
			Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(Me.dcChiaveMov)

			Me.dcCodComDom = New DataColumn("CodComDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcCodComDom.MaxLength = 4
			MyBase.Columns.Add(Me.dcCodComDom)

			Me.dcComDom = New DataColumn("ComDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcComDom.MaxLength = 28
			MyBase.Columns.Add(Me.dcComDom)

			Me.dcCapDom = New DataColumn("CapDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcCapDom.MaxLength = 5
			MyBase.Columns.Add(Me.dcCapDom)

			Me.dcTipoDom = New DataColumn("TipoDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcTipoDom.MaxLength = 10
			MyBase.Columns.Add(Me.dcTipoDom)

			Me.dcIndDom = New DataColumn("IndDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcIndDom.MaxLength = 30
			MyBase.Columns.Add(Me.dcIndDom)

			Me.dcNumCivDom = New DataColumn("NumCivDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcNumCivDom.MaxLength = 5
			MyBase.Columns.Add(Me.dcNumCivDom)

			Me.dcFrazDom = New DataColumn("FrazDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcFrazDom.MaxLength = 30
			MyBase.Columns.Add(Me.dcFrazDom)

			Me.dcCodEstDom = New DataColumn("CodEstDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcCodEstDom.MaxLength = 3
			MyBase.Columns.Add(Me.dcCodEstDom)

			Me.dcStatoFedDom = New DataColumn("StatoFedDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcStatoFedDom.MaxLength = 36
			MyBase.Columns.Add(Me.dcStatoFedDom)

			Me.dcLocEstDom = New DataColumn("LocEstDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcLocEstDom.MaxLength = 22
			MyBase.Columns.Add(Me.dcLocEstDom)

			Me.dcIndEstDom = New DataColumn("IndEstDom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcIndEstDom.MaxLength = 30
			MyBase.Columns.Add(Me.dcIndEstDom)

			Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcSys_NumArc.MaxLength = 3
			MyBase.Columns.Add(Me.dcSys_NumArc)

			' Sys_Identity is generated by the table. With seed 1 and step 1, the first new rows
			' get 1, 2, 3 and so on in this table instance, and a value can never be null.
			Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			Me.dcSys_Identity.AllowDBNull = False
			Me.dcSys_Identity.AutoIncrement = True
			Me.dcSys_Identity.AutoIncrementSeed = 1
			Me.dcSys_Identity.AutoIncrementStep = 1
			MyBase.Columns.Add(Me.dcSys_Identity)

			' Sys_NumDic has no default and rejects DBNull, so it must be given a value before a
			' row is added, or Rows.Add throws.
			Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			Me.dcSys_NumDic.AllowDBNull = False
			MyBase.Columns.Add(Me.dcSys_NumDic)


      ' The True argument makes these five columns the table's primary key. That in turn makes
      ' each of them non-nullable and lets Rows.Find work in FindByKey. Two rows with the same
      ' five values cannot both be in the table while constraints are enforced.
      Me.Constraints.add(New UniqueConstraint("Uqc740_491", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))

    End Sub

#End Region

#Region " Accessori "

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

		Public ReadOnly Property ChiaveMovColumn() As DataColumn
			Get
				Return Me.dcChiaveMov
			End Get
		End Property

		Public ReadOnly Property CodComDomColumn() As DataColumn
			Get
				Return Me.dcCodComDom
			End Get
		End Property

		Public ReadOnly Property ComDomColumn() As DataColumn
			Get
				Return Me.dcComDom
			End Get
		End Property

		Public ReadOnly Property CapDomColumn() As DataColumn
			Get
				Return Me.dcCapDom
			End Get
		End Property

		Public ReadOnly Property TipoDomColumn() As DataColumn
			Get
				Return Me.dcTipoDom
			End Get
		End Property

		Public ReadOnly Property IndDomColumn() As DataColumn
			Get
				Return Me.dcIndDom
			End Get
		End Property

		Public ReadOnly Property NumCivDomColumn() As DataColumn
			Get
				Return Me.dcNumCivDom
			End Get
		End Property

		Public ReadOnly Property FrazDomColumn() As DataColumn
			Get
				Return Me.dcFrazDom
			End Get
		End Property

		Public ReadOnly Property CodEstDomColumn() As DataColumn
			Get
				Return Me.dcCodEstDom
			End Get
		End Property

		Public ReadOnly Property StatoFedDomColumn() As DataColumn
			Get
				Return Me.dcStatoFedDom
			End Get
		End Property

		Public ReadOnly Property LocEstDomColumn() As DataColumn
			Get
				Return Me.dcLocEstDom
			End Get
		End Property

		Public ReadOnly Property IndEstDomColumn() As DataColumn
			Get
				Return Me.dcIndEstDom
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
    ''' Number of rows in the collection, counting rows marked Deleted that have not yet been
    ''' accepted.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' Indexes rows by position and casts them to the typed row. An index outside 0 to Count - 1
    ''' throws.
    ''' </summary>
    Public Default ReadOnly Property Item(ByVal index As Integer) As _740_491Row
      Get
        Return CType(Me.Rows(index), _740_491Row)
      End Get
    End Property

#End Region

#Region " Clone "

    ''' <summary>
    ''' As with the dataset, the base clone copies only the schema. InitVars points the clone's
    ''' column fields at its own columns.
    ''' </summary>
    Public Overrides Function Clone() As DataTable
      Dim clone740_491 As _740_491DataTable = CType(MyBase.Clone, _740_491DataTable)
      clone740_491.InitVars()
      Return clone740_491
    End Function

#End Region

#Region " New Row "

		''' <summary>
		''' Returns a detached typed row that has the table's schema and defaults. It does not
		''' belong to the table until Add_740_491Row is called.
		''' </summary>
		Public Function New_740_491Row() As _740_491Row
			Return CType(Me.NewRow, _740_491Row)
		End Function

#End Region

#Region " Remove Row "

		''' <summary>
		''' Takes the row out of the collection rather than calling Delete, so the row is not left
		''' behind in the Deleted state.
		''' </summary>
		Public Sub Remove_740_491Row(ByVal row As _740_491Row)
			Rows.Remove(row)
		End Sub

#End Region

#Region " Add Row "

		''' <summary>
		''' Adding checks MaxLength, the non-null columns and the five-column key. A duplicate key
		''' or a missing Sys_NumDic makes this throw and leaves the table unchanged.
		''' </summary>
		Public Sub Add_740_491Row(ByVal row As _740_491Row)
			Rows.Add(row)
		End Sub

#End Region

#Region " IEnumerable "

    ''' <summary>
    ''' Shadows the base enumerator so For Each over the table yields its rows. Each item is a
    ''' _740_491Row, typed as Object.
    ''' </summary>
    Public Shadows Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return Me.Rows.GetEnumerator()
    End Function

#End Region

#Region " New Row from Builder "

		''' <summary>
		''' The row factory behind NewRow. Without it, NewRow and Clone would create plain DataRows,
		''' and the casts in Item and New_740_491Row would fail.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New _740_491Row(builder)
		End Function

#End Region

#Region " Get Row Type "

    ''' <summary>
    ''' Tells the base table which row type to create when it builds rows internally.
    ''' </summary>
    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_740_491Row)
    End Function

#End Region

#Region "Row finder by key "
    ''' <summary>
    ''' Arguments must follow the key's column order: ChiavePadreDic, ChiavePadreCustom,
    ''' ChiaveCustom, ChiaveMov, Sys_NumArc. It returns Nothing when no row matches all five values.
    ''' </summary>
    Public Overloads Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _740_491Row
		Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _740_491Row)
    End Function
#End Region
  End Class

#End Region

#Region " 740_491 Row "
	''' <summary>
	''' Typed row whose properties read and write values through the framework's GetFieldString,
	''' GetFieldInt and SetField helpers, using the owning table's column objects.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> Public Class _740_491Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region " Declarations "

		''' <summary>
		''' Owning table, cached in the constructor so every accessor can reach the column objects
		''' without casting again.
		''' </summary>
		Private dt740_491 As _740_491DataTable

#End Region

#Region " Costruttori "

		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
			' This cast holds because rows of this type are created only through the table's
			' NewRowFromBuilder.
			Me.dt740_491 = CType(Me.Table, _740_491DataTable)

		End Sub

#End Region

#Region " Accessori "

		Public Property FLAG() As String
			Get
				Return Me.GetFieldString(Me.dt740_491.FLAGColumn)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.dt740_491.FLAGColumn, Value)
			End Set
		End Property

		Public Property DatVar() As String
			Get
				Return Me.GetFieldString(Me.dt740_491.DatVarColumn)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.dt740_491.DatVarColumn, Value)
			End Set
		End Property

		Public Property OraVar() As String
			Get
				Return Me.GetFieldString(Me.dt740_491.OraVarColumn)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.dt740_491.OraVarColumn, Value)
			End Set
		End Property

		Public Property FlagEdit() As String
			Get
				Return Me.GetFieldString(Me.dt740_491.FlagEditColumn)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.dt740_491.FlagEditColumn, Value)
			End Set
		End Property

		''' <summary>
		''' First of the five key columns; a row cannot be added while it is null.
		''' </summary>
		Public Property ChiavePadreDic() As String
			Get
				Return Me.GetFieldString(Me.dt740_491.ChiavePadreDicColumn)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.dt740_491.ChiavePadreDicColumn, Value)
			End Set
		End Property

		Public Property ChiavePadreCustom() As String
			Get
				Return Me.GetFieldString(Me.dt740_491.ChiavePadreCustomColumn)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.dt740_491.ChiavePadreCustomColumn, Value)
			End Set
		End Property

		Public Property ChiaveCustom() As String
			Get
				Return Me.GetFieldString(Me.dt740_491.ChiaveCustomColumn)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.dt740_491.ChiaveCustomColumn, Value)
			End Set
		End Property

		Public Property ChiaveMov() As String
			Get
				Return Me.GetFieldString(Me.dt740_491.ChiaveMovColumn)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.dt740_491.ChiaveMovColumn, Value)
			End Set
		End Property

		Public Property CodComDom() As String
			Get
				Return Me.GetFieldString(Me.dt740_491.CodComDomColumn)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.dt740_491.CodComDomColumn, Value)
			End Set
		End Property

		Public Property ComDom() As String
			Get
				Return Me.GetFieldString(Me.dt740_491.ComDomColumn)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.dt740_491.ComDomColumn, Value)
			End Set
		End Property

		Public Property CapDom() As String
			Get
				Return Me.GetFieldString(Me.dt740_491.CapDomColumn)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.dt740_491.CapDomColumn, Value)
			End Set
		End Property

		Public Property TipoDom() As String
			Get
				Return Me.GetFieldString(Me.dt740_491.TipoDomColumn)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.dt740_491.TipoDomColumn, Value)
			End Set
		End Property

		Public Property IndDom() As String
			Get
				Return Me.GetFieldString(Me.dt740_491.IndDomColumn)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.dt740_491.IndDomColumn, Value)
			End Set
		End Property

		Public Property NumCivDom() As String
			Get
				Return Me.GetFieldString(Me.dt740_491.NumCivDomColumn)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.dt740_491.NumCivDomColumn, Value)
			End Set
		End Property

		Public Property FrazDom() As String
			Get
				Return Me.GetFieldString(Me.dt740_491.FrazDomColumn)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.dt740_491.FrazDomColumn, Value)
			End Set
		End Property

		Public Property CodEstDom() As String
			Get
				Return Me.GetFieldString(Me.dt740_491.CodEstDomColumn)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.dt740_491.CodEstDomColumn, Value)
			End Set
		End Property

		Public Property StatoFedDom() As String
			Get
				Return Me.GetFieldString(Me.dt740_491.StatoFedDomColumn)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.dt740_491.StatoFedDomColumn, Value)
			End Set
		End Property

		Public Property LocEstDom() As String
			Get
				Return Me.GetFieldString(Me.dt740_491.LocEstDomColumn)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.dt740_491.LocEstDomColumn, Value)
			End Set
		End Property

		Public Property IndEstDom() As String
			Get
				Return Me.GetFieldString(Me.dt740_491.IndEstDomColumn)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.dt740_491.IndEstDomColumn, Value)
			End Set
		End Property

		''' <summary>
		''' Last of the five key columns. It is part of the constraint and of FindByKey, even though
		''' InitClass does not flag it "PK".
		''' </summary>
		Public Property Sys_NumArc() As String
			Get
				Return Me.GetFieldString(Me.dt740_491.Sys_NumArcColumn)
			End Get
			Set(ByVal Value As String)
				Me.SetField(Me.dt740_491.Sys_NumArcColumn, Value)
			End Set
		End Property

		''' <summary>
		''' Normally filled in by the column's autoincrement, so callers usually only read it.
		''' </summary>
		Public Property Sys_Identity() As Integer
			Get
				Return Me.GetFieldInt(Me.dt740_491.Sys_IdentityColumn)
			End Get
			Set(ByVal Value As Integer)
				Me.SetField(Me.dt740_491.Sys_IdentityColumn, Value)
			End Set
		End Property

		''' <summary>
		''' Must be set before the row is added, because the column rejects DBNull and has no
		''' default.
		''' </summary>
		Public Property Sys_NumDic() As Integer
			Get
				Return Me.GetFieldInt(Me.dt740_491.Sys_NumDicColumn)
			End Get
			Set(ByVal Value As Integer)
				Me.SetField(Me.dt740_491.Sys_NumDicColumn, Value)
			End Set
		End Property


#End Region

	End Class

#End Region

End Class
