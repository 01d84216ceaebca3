Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds740_036 : Inherits DataSetBase
    Public sub New()
      Call InitClass()

    End Sub

    ''' <summary>
    ''' Deserialization constructor. When the stored schema string is present, the table is rebuilt
    ''' from that schema; otherwise the default layout from InitClass is used. In both cases the
    ''' serialized data is loaded afterwards.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

      Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
      If Not (strSchema Is Nothing) Then
        Dim ds As New DataSet()

        ds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(strSchema)))
        ' The table is added before Merge. That way Merge finds a table that is already typed and
        ' adds the missing schema columns to it, instead of creating a plain DataTable. The
        ' DataTable-taking constructor copies only the name, so the columns come from this Merge.
        If Not (ds.Tables("740_036") Is Nothing) Then _
          Tables.Add(New _740_036DataTable(ds.Tables("740_036")))
        Me.DataSetName = ds.DataSetName
        Me.EnforceConstraints = ds.EnforceConstraints
        ' MissingSchemaAction.Add copies the columns and constraints that are absent from the
        ' typed table. Passing False for preserveChanges lets incoming values overwrite existing
        ' ones.
        Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
        ' Must come after Merge, because only then do the typed column fields have columns to bind
        ' to. If it were skipped, the row properties would read through fields that are Nothing.
        Me.InitVars()
      Else
        Call InitClass()
      End If
      ' Runs on both branches, so the row data is restored after the schema has been settled.
      GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Re-reads the typed table from the Tables collection by name and rebinds its column fields.
    ''' The cached field is left Nothing when no table named "740_036" exists, and the guard then
    ''' skips the column binding.
    ''' </summary>
    Friend Sub InitVars()

      dt740_036 = DirectCast(Tables("740_036"), _740_036DataTable)
      If Not (dt740_036 Is Nothing) Then
        dt740_036.InitVars()
      End If

    End Sub

   ''' <summary>
   ''' Builds the default layout: it names the DataSet, turns constraint checking on so the table's
   ''' unique key is enforced, and creates and registers the typed table with its columns.
   ''' </summary>
   Private Sub InitClass()
      DataSetName = "ds740_036"
      EnforceConstraints = True

			dt740_036 = New _740_036DataTable()
			Tables.Add(dt740_036)

		End Sub

   ''' <summary>
   ''' Returning False keeps the Tables collection from being persisted as a property. The table is
   ''' recreated by InitClass or from the stored schema instead.
   ''' </summary>
   Protected Overrides Function ShouldSerializeTables() As Boolean
      Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
      Return False
    End Function

    ''' <summary>
    ''' Scans the tables in collection order and returns the first one whose runtime type equals
    ''' objtype exactly. A subclass does not match. Returns Nothing when no table matches. For
    ''' example, passing GetType(ds740_036._740_036DataTable) returns the same object as the
    ''' _740_036 property.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
      Dim Tabella As DataTable

      For Each Tabella In Tables
        If Equals(Tabella.GetType, objtype) Then Return CType(Tabella, DataTableBase)
      Next
      Return Nothing
    End Function
		''' <summary>
		''' Cached reference to the typed table. It is set by InitClass or InitVars and must be
		''' refreshed whenever the Tables collection is rebuilt.
		''' </summary>
		Private dt740_036 As ds740_036._740_036DataTable
		Public ReadOnly Property _740_036() As ds740_036._740_036DataTable
			Get
				Return dt740_036
			End Get
		End Property

		''' <summary>
		''' MyBase.Clone copies the structure, not the rows, into a new ds740_036. Its cached field
		''' still has to be bound to the new table, which is why InitVars is called on the copy
		''' before it is returned.
		''' </summary>
		Public Overrides Function Clone() As System.Data.DataSet
			Dim ds As ds740_036 = CType(MyBase.Clone(), ds740_036)

			ds.InitVars()
			Return ds
		End Function

		''' <summary>
		''' Strongly typed table. Each column is held in a private field so that rows can reach
		''' their values without looking columns up by name, and enumeration yields the table's
		''' rows.
		''' </summary>
		<DebuggerStepThrough()> _
	Public Class _740_036DataTable : Inherits DataTableBase : Implements System.Collections.IEnumerable

		''' <summary>
		''' Column references filled either by InitClass, when the table builds its own layout, or
		''' by InitVars, when the columns already exist and only need to be found again.
		''' </summary>
		Private dcFLAG											As DataColumn
		Private dcDatVar										As DataColumn
		Private dcOraVar										As DataColumn
		Private dcFlagEdit									As DataColumn
		Private dcChiavePadreDic						As DataColumn
		Private dcChiavePadreCustom					As DataColumn
		Private dcChiaveCustom							As DataColumn
		Private dcAnno                      As DataColumn
		Private dcTotCol                    As DataColumn
		Private dcCap                       As DataColumn
		Private dcCredUti                   As DataColumn
		Private dcCalc_CE                   As DataColumn
		Private dcRipAutomatico							As DataColumn
		Private dcTotCol_Acc                As DataColumn
		Private dcCap_Acc                   As DataColumn
		Private dcCredUti_Acc               As DataColumn
		Private dcSys_NumArc								As DataColumn
		Private dcSys_Identity							As DataColumn
		Private dcSys_NumDic								As DataColumn
    ''' <summary>
    ''' Builds a complete table: it names the table, creates every column and the unique key, and
    ''' then sets the framework properties the base class carries.
    ''' </summary>
    Friend Sub New()
      MyBase.New("740_036")
			InitClass()


      ' Both constructors assign the same set of base properties, so a change to one should be
      ' mirrored in the other.
      NomeDatabase = "BNSTUDIO-2025"
      YearForDbUnico = "2025"
      Schema = ""
   
      OrdineAggiornamento = 0
      ProgramNs = "daltadex"
   End Sub
    ''' <summary>
    ''' Takes only the name of the given table, so it starts with no columns. They must be added
    ''' afterwards, for example by the Merge in the deserialization constructor, and then bound with
    ''' InitVars.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)


      NomeDatabase = "BNSTUDIO-2025"
      YearForDbUnico = "2025"
      Schema = ""
   
      OrdineAggiornamento = 0
      ProgramNs = "daltadex"
   End Sub
    ''' <summary>
    ''' Looks up each column by name. A column absent from the table leaves its field Nothing, and
    ''' the matching row property would then fail when used.
    ''' </summary>
    Friend Sub InitVars()
			dcFLAG = MyBase.Columns("FLAG")
			dcDatVar = MyBase.Columns("DatVar")
			dcOraVar = MyBase.Columns("OraVar")
			dcFlagEdit = MyBase.Columns("FlagEdit")
			dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
			dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
			dcChiaveCustom = MyBase.Columns("ChiaveCustom")
      dcAnno = MyBase.Columns("Anno")
      dcTotCol = MyBase.Columns("TotCol")
      dcCap = MyBase.Columns("Cap")
      dcCredUti = MyBase.Columns("CredUti")
      dcCalc_CE = MyBase.Columns("Calc_CE")
			dcRipAutomatico = MyBase.Columns("RipAutomatico")
      dcTotCol_Acc = MyBase.Columns("TotCol_Acc")
      dcCap_Acc = MyBase.Columns("Cap_Acc")
      dcCredUti_Acc = MyBase.Columns("CredUti_Acc")
			dcSys_NumArc = MyBase.Columns("Sys_NumArc")
			dcSys_Identity = MyBase.Columns("Sys_Identity")
			dcSys_NumDic = MyBase.Columns("Sys_NumDic")
    End Sub

   ''' <summary>
   ''' Creates the columns in a fixed order. String columns get a MaxLength cap, and the numeric
   ''' columns are Int64, Int16 or Int32 as declared.
   ''' </summary>
   Private Sub InitClass()
			dcFLAG = New DataColumn("FLAG", System.Type.GetType("System.String"), Nothing, System.Data.MappingType.Element)
			dcFLAG.MaxLength = 1
			MyBase.Columns.Add(dcFLAG)
			dcDatVar = New DataColumn("DatVar", System.Type.GetType("System.String"), Nothing, System.Data.MappingType.Element)
			dcDatVar.MaxLength = 6
			MyBase.Columns.Add(dcDatVar)
			dcOraVar = New DataColumn("OraVar", System.Type.GetType("System.String"), Nothing, System.Data.MappingType.Element)
			dcOraVar.MaxLength = 4
			MyBase.Columns.Add(dcOraVar)
			dcFlagEdit = New DataColumn("FlagEdit", System.Type.GetType("System.String"), Nothing, System.Data.MappingType.Element)
			dcFlagEdit.MaxLength = 1
			MyBase.Columns.Add(dcFlagEdit)
			dcChiavePadreDic = New DataColumn("ChiavePadreDic", System.Type.GetType("System.String"), Nothing, System.Data.MappingType.Element)
			dcChiavePadreDic.MaxLength = 4
			' The "PK" extended property marks ChiavePadreDic, ChiavePadreCustom and ChiaveCustom.
			' The primary key built at the end of this method also includes Sys_NumArc and
			' Sys_Identity.
			dcChiavePadreDic.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiavePadreDic)
			dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", System.Type.GetType("System.String"), Nothing, System.Data.MappingType.Element)
			dcChiavePadreCustom.MaxLength = 3
			dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiavePadreCustom)
			dcChiaveCustom = New DataColumn("ChiaveCustom", System.Type.GetType("System.String"), Nothing, System.Data.MappingType.Element)
			dcChiaveCustom.MaxLength = 3
			dcChiaveCustom.ExtendedProperties.Add("PK", True)
			MyBase.Columns.Add(dcChiaveCustom)
      dcAnno = New DataColumn("Anno", System.Type.GetType("System.String"), Nothing, System.Data.MappingType.Element)
      dcAnno.MaxLength = 4
      MyBase.Columns.Add(dcAnno)
      dcTotCol = New DataColumn("TotCol", System.Type.GetType("System.Int64"), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTotCol)
      dcCap = New DataColumn("Cap", System.Type.GetType("System.Int64"), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcCap)
      dcCredUti = New DataColumn("CredUti", System.Type.GetType("System.Int64"), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcCredUti)
      dcCalc_CE = New DataColumn("Calc_CE", System.Type.GetType("System.Int16"), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcCalc_CE)
      dcRipAutomatico = New DataColumn("RipAutomatico", System.Type.GetType("System.String"), Nothing, System.Data.MappingType.Element)
      dcRipAutomatico.MaxLength = 1
      MyBase.Columns.Add(dcRipAutomatico)
      dcTotCol_Acc = New DataColumn("TotCol_Acc", System.Type.GetType("System.Int64"), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTotCol_Acc)
      dcCap_Acc = New DataColumn("Cap_Acc", System.Type.GetType("System.Int64"), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcCap_Acc)
      dcCredUti_Acc = New DataColumn("CredUti_Acc", System.Type.GetType("System.Int64"), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcCredUti_Acc)
			dcSys_NumArc = New DataColumn("Sys_NumArc", System.Type.GetType("System.String"), Nothing, System.Data.MappingType.Element)
			dcSys_NumArc.MaxLength = 3
			MyBase.Columns.Add(dcSys_NumArc)
			' Auto-numbered, non-null column. Within this table the first new row gets 1, the next
			' gets 2, and so on.
			dcSys_Identity = New DataColumn("Sys_Identity", System.Type.GetType("System.Int32"), Nothing, System.Data.MappingType.Element)
			dcSys_Identity.AllowDBNull = False
			dcSys_Identity.AutoIncrement = True
			dcSys_Identity.AutoIncrementSeed = 1
			dcSys_Identity.AutoIncrementStep = 1
			MyBase.Columns.Add(dcSys_Identity)
			' Non-null and not auto-filled, so a value must be set on each row before it is added,
			' or Rows.Add rejects the row.
			dcSys_NumDic = New DataColumn("Sys_NumDic", System.Type.GetType("System.Int32"), Nothing, System.Data.MappingType.Element)
			dcSys_NumDic.AllowDBNull = False
			MyBase.Columns.Add(dcSys_NumDic)
			' Passing True makes this five-column unique constraint the table's PrimaryKey.
			' FindByKey depends on that primary key, and with EnforceConstraints on, duplicate key
			' combinations are rejected.
			MyBase.Constraints.Add(New UniqueConstraint("Uqc740_036", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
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

    Public ReadOnly Property AnnoColumn() As DataColumn
      Get
        Return dcAnno
      End Get
    End Property

		Public ReadOnly Property TotColColumn() As DataColumn
				Get
						Return dcTotCol
				End Get
		End Property

		Public ReadOnly Property CapColumn() As DataColumn
				Get
						Return dcCap
				End Get
		End Property

		Public ReadOnly Property CredUtiColumn() As DataColumn
				Get
						Return dcCredUti
				End Get
		End Property

		Public ReadOnly Property Calc_CEColumn() As DataColumn
				Get
						Return dcCalc_CE
				End Get
		End Property

		Public ReadOnly Property RipAutomaticoColumn() As DataColumn
				Get
						Return dcRipAutomatico
				End Get
		End Property

		Public ReadOnly Property TotCol_AccColumn() As DataColumn
				Get
						Return dcTotCol_Acc
				End Get
		End Property

		Public ReadOnly Property Cap_AccColumn() As DataColumn
				Get
						Return dcCap_Acc
				End Get
		End Property

		Public ReadOnly Property CredUti_AccColumn() As DataColumn
				Get
						Return dcCredUti_Acc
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
		''' Number of rows in the collection, including rows marked Deleted that have not yet been
		''' accepted.
		''' </summary>
		Public ReadOnly Property Count() As Int32
				Get
						Return Rows.Count
				End Get
		End Property

		''' <summary>
		''' Returns the row at the given position as a typed row. An index outside 0 to Count - 1
		''' throws from the Rows collection.
		''' </summary>
		Default Public ReadOnly Property Item(ByVal index As Int32) As _740_036Row
				Get
						Return CType(Me.Rows(index), _740_036Row)
				End Get
		End Property

		''' <summary>
		''' Uses the same pattern as the DataSet's Clone: the copied table needs InitVars so that
		''' its column fields point at its own columns and not at this table's.
		''' </summary>
		Public Overrides Function Clone() As System.Data.DataTable
			Dim dt As _740_036DataTable = CType(MyBase.Clone(), _740_036DataTable)

			dt.InitVars()
			Return dt
		End Function
        
		''' <summary>
		''' Creates a detached typed row, with Sys_Identity already assigned, through
		''' NewRowFromBuilder. It is not part of the table until it is passed to Add_740_036Row.
		''' </summary>
		Public Function New_740_036Row() As _740_036Row

			Return CType(Me.NewRow, _740_036Row)

		End Function
		''' <summary>
		''' Rows.Remove takes the row out of the collection entirely instead of marking it Deleted,
		''' so the removal does not appear among the table's pending changes.
		''' </summary>
		Public Sub Remove_740_036Row(ByVal row As _740_036Row)

			Me.Rows.Remove(row)

		End Sub

		''' <summary>
		''' Attaches a row created by New_740_036Row. This fails if Sys_NumDic is still null or if
		''' the five key columns duplicate an existing row.
		''' </summary>
		Public Sub Add_740_036Row(ByVal row As _740_036Row)

			Me.Rows.Add(row)

		End Sub

		''' <summary>
		''' Enumerates the underlying DataRow objects. Each one is a _740_036Row, because
		''' NewRowFromBuilder creates every row.
		''' </summary>
		Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator

			Return MyBase.Rows.GetEnumerator()

		End Function
        
    ''' <summary>
    ''' Makes every row created by this table an instance of the typed row class. The casts in Item,
    ''' New_740_036Row and FindByKey rely on this.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
			Return New _740_036Row(builder)
		End Function

		''' <summary>
		''' Tells ADO.NET which row type to use when it allocates row arrays for this table.
		''' </summary>
		Protected Overrides Function GetRowType() As System.Type
			Return GetType(_740_036Row)
		End Function

		''' <summary>
		''' The key values must be given in the order of the primary key columns defined in
		''' InitClass. Returns Nothing when no row matches all five values.
		''' </summary>
		Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As System.Int32) As _740_036Row
				Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_036Row)
		End Function
    End Class

		''' <summary>
		''' Typed row whose properties map one-to-one onto the table's columns. Each property reads
		''' and writes through the base class helpers, passing the current cell value and the column
		''' name.
		''' </summary>
		<DebuggerStepThrough()> _
	Public Class _740_036Row : Inherits DataRowBase

		''' <summary>
		''' Owning table, captured when the row is built, so that the property accessors can reach
		''' the column fields directly.
		''' </summary>
		Private dt740_036 As _740_036DataTable

		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
			' Me.Table is already set by the DataRowBuilder at this point, and the cast succeeds
			' because only _740_036DataTable creates these rows.
			dt740_036 = CType(Me.Table, _740_036DataTable)
		End Sub

			''' <summary>
			''' String accessors pass the raw cell value and the column name to GetFieldString.
			''' Setters hand the new value to SetField with the same column name.
			''' </summary>
			Public Property FLAG() As String
				Get
					Return MyBase.GetFieldString(Me(dt740_036.FLAGColumn), dt740_036.FLAGColumn.ColumnName)
				End Get
				Set(ByVal value As String)
					MyBase.SetField(Me(dt740_036.FLAGColumn), value, dt740_036.FLAGColumn.ColumnName)
				End Set
		End Property

			Public Property DatVar() As String
				Get
					Return MyBase.GetFieldString(Me(dt740_036.DatVarColumn), dt740_036.DatVarColumn.ColumnName)
				End Get
				Set(ByVal value As String)
					MyBase.SetField(Me(dt740_036.DatVarColumn), value, dt740_036.DatVarColumn.ColumnName)
				End Set
		End Property

			Public Property OraVar() As String
				Get
					Return MyBase.GetFieldString(Me(dt740_036.OraVarColumn), dt740_036.OraVarColumn.ColumnName)
				End Get
				Set(ByVal value As String)
					MyBase.SetField(Me(dt740_036.OraVarColumn), value, dt740_036.OraVarColumn.ColumnName)
				End Set
		End Property

			Public Property FlagEdit() As String
				Get
					Return MyBase.GetFieldString(Me(dt740_036.FlagEditColumn), dt740_036.FlagEditColumn.ColumnName)
				End Get
				Set(ByVal value As String)
					MyBase.SetField(Me(dt740_036.FlagEditColumn), value, dt740_036.FlagEditColumn.ColumnName)
				End Set
		End Property

			Public Property ChiavePadreDic() As String
				Get
					Return MyBase.GetFieldString(Me(dt740_036.ChiavePadreDicColumn), dt740_036.ChiavePadreDicColumn.ColumnName)
				End Get
				Set(ByVal value As String)
					MyBase.SetField(Me(dt740_036.ChiavePadreDicColumn), value, dt740_036.ChiavePadreDicColumn.ColumnName)
				End Set
		End Property

			Public Property ChiavePadreCustom() As String
				Get
					Return MyBase.GetFieldString(Me(dt740_036.ChiavePadreCustomColumn), dt740_036.ChiavePadreCustomColumn.ColumnName)
				End Get
				Set(ByVal value As String)
					MyBase.SetField(Me(dt740_036.ChiavePadreCustomColumn), value, dt740_036.ChiavePadreCustomColumn.ColumnName)
				End Set
		End Property

			Public Property ChiaveCustom() As String
				Get
					Return MyBase.GetFieldString(Me(dt740_036.ChiaveCustomColumn), dt740_036.ChiaveCustomColumn.ColumnName)
				End Get
				Set(ByVal value As String)
					MyBase.SetField(Me(dt740_036.ChiaveCustomColumn), value, dt740_036.ChiaveCustomColumn.ColumnName)
				End Set
		End Property

    Public Property Anno() As String
      Get
        Return MyBase.GetFieldString(Me(dt740_036.AnnoColumn), dt740_036.AnnoColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        MyBase.SetField(Me(dt740_036.AnnoColumn), value, dt740_036.AnnoColumn.ColumnName)
      End Set
    End Property

		''' <summary>
		''' The plain getter always passes False as bolNegative. The read-only overload that follows
		''' forwards the caller's flag instead.
		''' </summary>
		Public Property TotCol() As Long
				Get
					Return MyBase.GetFieldlong(Me(dt740_036.TotColColumn), dt740_036.TotColColumn.ColumnName, False)
				End Get
				Set(ByVal value As Long)
					MyBase.SetField(Me(dt740_036.TotColColumn), value, dt740_036.TotColColumn.ColumnName)
				End Set
		End Property

		  ''' <summary>
		  ''' Indexed overload of TotCol that lets the caller choose the bolNegative flag passed to
		  ''' GetFieldlong. Cap, CredUti and the _Acc properties follow the same pair pattern.
		  ''' </summary>
		  Public ReadOnly Property TotCol(ByVal bolNegative As Boolean) As Long
					Get
				Return MyBase.GetFieldlong(Me(dt740_036.TotColColumn), dt740_036.TotColColumn.ColumnName, bolNegative)
			End Get
	    End Property

	Public Property Cap() As Long
				Get
					Return MyBase.GetFieldlong(Me(dt740_036.CapColumn), dt740_036.CapColumn.ColumnName, False)
				End Get
				Set(ByVal value As Long)
					MyBase.SetField(Me(dt740_036.CapColumn), value, dt740_036.CapColumn.ColumnName)
				End Set
		End Property

		  Public ReadOnly Property Cap(ByVal bolNegative As Boolean) As Long
					Get
				Return MyBase.GetFieldlong(Me(dt740_036.CapColumn), dt740_036.CapColumn.ColumnName, bolNegative)
			End Get
	    End Property

	Public Property CredUti() As Long
				Get
					Return MyBase.GetFieldlong(Me(dt740_036.CredUtiColumn), dt740_036.CredUtiColumn.ColumnName, False)
				End Get
				Set(ByVal value As Long)
					MyBase.SetField(Me(dt740_036.CredUtiColumn), value, dt740_036.CredUtiColumn.ColumnName)
				End Set
		End Property

		  Public ReadOnly Property CredUti(ByVal bolNegative As Boolean) As Long
					Get
				Return MyBase.GetFieldlong(Me(dt740_036.CredUtiColumn), dt740_036.CredUtiColumn.ColumnName, bolNegative)
			End Get
	    End Property

        ''' <summary>
        ''' Read with GetFieldShort to match the Int16 column type chosen in InitClass.
        ''' </summary>
        Public Property Calc_CE() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_036.Calc_CEColumn), dt740_036.Calc_CEColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(dt740_036.Calc_CEColumn), value, dt740_036.Calc_CEColumn.ColumnName)
            End Set
        End Property

			Public Property RipAutomatico() As String
				Get
					Return MyBase.GetFieldString(Me(dt740_036.RipAutomaticoColumn), dt740_036.RipAutomaticoColumn.ColumnName)
				End Get
				Set(ByVal value As String)
					MyBase.SetField(Me(dt740_036.RipAutomaticoColumn), value, dt740_036.RipAutomaticoColumn.ColumnName)
				End Set
		End Property

		Public Property TotCol_Acc() As Long
				Get
					Return MyBase.GetFieldlong(Me(dt740_036.TotCol_AccColumn), dt740_036.TotCol_AccColumn.ColumnName, False)
				End Get
				Set(ByVal value As Long)
					MyBase.SetField(Me(dt740_036.TotCol_AccColumn), value, dt740_036.TotCol_AccColumn.ColumnName)
				End Set
		End Property

		  Public ReadOnly Property TotCol_Acc(ByVal bolNegative As Boolean) As Long
					Get
				Return MyBase.GetFieldlong(Me(dt740_036.TotCol_AccColumn), dt740_036.TotCol_AccColumn.ColumnName, bolNegative)
			End Get
	    End Property

	Public Property Cap_Acc() As Long
				Get
					Return MyBase.GetFieldlong(Me(dt740_036.Cap_AccColumn), dt740_036.Cap_AccColumn.ColumnName, False)
				End Get
				Set(ByVal value As Long)
					MyBase.SetField(Me(dt740_036.Cap_AccColumn), value, dt740_036.Cap_AccColumn.ColumnName)
				End Set
		End Property

		  Public ReadOnly Property Cap_Acc(ByVal bolNegative As Boolean) As Long
					Get
				Return MyBase.GetFieldlong(Me(dt740_036.Cap_AccColumn), dt740_036.Cap_AccColumn.ColumnName, bolNegative)
			End Get
	    End Property

	Public Property CredUti_Acc() As Long
				Get
					Return MyBase.GetFieldlong(Me(dt740_036.CredUti_AccColumn), dt740_036.CredUti_AccColumn.ColumnName, False)
				End Get
				Set(ByVal value As Long)
					MyBase.SetField(Me(dt740_036.CredUti_AccColumn), value, dt740_036.CredUti_AccColumn.ColumnName)
				End Set
		End Property

		  Public ReadOnly Property CredUti_Acc(ByVal bolNegative As Boolean) As Long
					Get
				Return MyBase.GetFieldlong(Me(dt740_036.CredUti_AccColumn), dt740_036.CredUti_AccColumn.ColumnName, bolNegative)
			End Get
	    End Property

			Public Property Sys_NumArc() As String
				Get
					Return MyBase.GetFieldString(Me(dt740_036.Sys_NumArcColumn), dt740_036.Sys_NumArcColumn.ColumnName)
				End Get
				Set(ByVal value As String)
					MyBase.SetField(Me(dt740_036.Sys_NumArcColumn), value, dt740_036.Sys_NumArcColumn.ColumnName)
				End Set
		End Property

			''' <summary>
			''' The setter can overwrite the auto-incremented value. Combined with the primary key,
			''' a value that is already taken is rejected.
			''' </summary>
			Public Property Sys_Identity() As Int32
				Get
					Return MyBase.GetFieldInt(Me(dt740_036.Sys_IdentityColumn), dt740_036.Sys_IdentityColumn.ColumnName)
				End Get
				Set(ByVal value As Int32)
					MyBase.SetField(Me(dt740_036.Sys_IdentityColumn), value, dt740_036.Sys_IdentityColumn.ColumnName)
				End Set
		End Property

			''' <summary>
			''' The row has to be given a value here before it is added, because the column does not
			''' allow nulls.
			''' </summary>
			Public Property Sys_NumDic() As Int32
				Get
					Return MyBase.GetFieldInt(Me(dt740_036.Sys_NumDicColumn), dt740_036.Sys_NumDicColumn.ColumnName)
				End Get
				Set(ByVal value As Int32)
					MyBase.SetField(Me(dt740_036.Sys_NumDicColumn), value, dt740_036.Sys_NumDicColumn.ColumnName)
				End Set
		End Property

    End Class

    End Class
