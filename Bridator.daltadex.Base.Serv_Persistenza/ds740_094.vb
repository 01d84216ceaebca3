' Defines a typed DataSet holding one table named 740_094, with a nested typed table that declares
' seventeen columns and a five-column primary key, and a typed row whose properties read and write
' each column through base-class helpers. Normal construction builds the table from code in
' InitClass, while deserialization rebuilds it from the serialized XML schema and then binds the
' column fields with InitVars. The DataSet keeps a field for its table, the table keeps a field
' per column, and each row keeps a field for its table, so anything that replaces the table, such
' as cloning, must call InitVars again before the properties are used.
Option Explicit On
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase
<Serializable(),System.Diagnostics.DebuggerStepThrough> _
Public Class ds740_094
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
#Region " TableAdapterManager "
   ''' <summary>
   ''' Typed reference to the table held in Tables; set by InitClass or InitVars and returned by the
   ''' _740_094 property, so it is Nothing until one of them has run.
   ''' </summary>
   Private dt740_094 As _740_094DataTable
   ''' <summary>
   ''' Builds an empty DataSet whose table and columns come entirely from InitClass.
   ''' </summary>
   Public Sub New()
      MyBase.New()
      Me.InitClass()
   End Sub
   Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
      ' The XmlSchema entry carries the table layout; when it is missing the constructor falls
      ' back to InitClass and builds the layout from code instead.
      Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
      If Not (strSchema Is Nothing) Then
         Dim ds As DataSet = New DataSet()
         ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
         ' The schema table is wrapped in the typed table class, whose constructor takes only its
         ' name; the columns are added to it by the Merge below.
         If (Not (ds.Tables("740_094")) Is Nothing) Then
            MyBase.Tables.Add(New _740_094DataTable(ds.Tables("740_094")))
         End If
         Me.DataSetName = ds.DataSetName
         Me.EnforceConstraints = ds.EnforceConstraints
         ' Merge with MissingSchemaAction.Add brings the schema's columns and constraints into the
         ' same-named typed table already in Tables, so InitVars can then find every column by
         ' name.
         MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)
         Me.InitVars()
      Else
         Me.InitClass()
      End If
      ' Runs after the schema is in place, since the rows read from the serialization data need
      ' the columns to exist first.
      GetSerializationData(info, context)
   End Sub

   ''' <summary>
   ''' Rebinds the typed table field to whatever table named 740_094 is in Tables; if none is there
   ''' the field stays Nothing and the column fields are left untouched.
   ''' </summary>
   Friend Sub InitVars()
      Me.dt740_094 = CType(MyBase.Tables("740_094"), _740_094DataTable)
      If (Not (Me.dt740_094) Is Nothing) Then
         Me.dt740_094.InitVars()
      End If
   End Sub
   ''' <summary>
   ''' EnforceConstraints is on, so the unique key declared by the table is checked on every row
   ''' added or changed.
   ''' </summary>
   Private Sub InitClass()
      MyBase.DataSetName = "ds740_094"
      MyBase.EnforceConstraints = True
      Me.dt740_094 = New _740_094DataTable()
      MyBase.Tables.Add(Me.dt740_094)
   End Sub
   ''' <summary>
   ''' Returning False here and in ShouldSerializeRelations keeps these collections out of property
   ''' serialization; the layout is instead carried by the schema or rebuilt by InitClass.
   ''' </summary>
   Protected Overrides Function ShouldSerializeTables() As Boolean
      Return False
   End Function
   Protected Overrides Function ShouldSerializeRelations() As Boolean
      Return False
   End Function

   ''' <summary>
   ''' Compares exact runtime types, so a table of a derived class does not match a request for its
   ''' base type; with no match, or no tables at all, it returns Nothing.
   ''' </summary>
   Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
      For Each dtb As DataTable In MyBase.Tables
         If Equals(dtb.GetType, objtype) Then
            Return CType(dtb, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
         End If
      Next
      Return Nothing
   End Function
#End Region
	Public ReadOnly Property _740_094() As _740_094DataTable
		Get
			Return Me.dt740_094
		End Get
	End Property
	''' <summary>
	''' The base Clone copies the structure without rows; InitVars then points the clone's table
	''' field at the clone's own table.
	''' </summary>
	Public Overrides Function Clone() As DataSet
        Dim cln As ds740_094 = CType(MyBase.Clone, ds740_094)
        cln.InitVars()
        Return cln
    End Function

	''' <summary>
	''' Its constructor builds the columns, each column has a field and a public accessor, and
	''' NewRow yields _740_094Row objects so the typed row accessors can cast the rows they get.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> Public Class _740_094DataTable
		Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
		Implements System.Collections.IEnumerable

		''' <summary>
		''' Column fields, assigned by InitClass when the table is built in code, or by InitVars
		''' when the columns came from a schema; the row properties reach them through the public
		''' Column accessors.
		''' </summary>
		Private dcFLAG As System.Data.DataColumn
		Private dcDatVar As System.Data.DataColumn
		Private dcOraVar As System.Data.DataColumn
		Private dcFlagEdit As System.Data.DataColumn
		Private dcChiavePadreDic As System.Data.DataColumn
		Private dcChiavePadreCustom As System.Data.DataColumn
		Private dcChiaveCustom As System.Data.DataColumn
		Private dcCalc_M As System.Data.DataColumn
		Private dcM5c1Cod As System.Data.DataColumn
		Private dcM5c2 As System.Data.DataColumn
		Private dcM5c3 As System.Data.DataColumn
		Private dcM5c4 As System.Data.DataColumn
		Private dcM5c5 As System.Data.DataColumn
		Private dcM5c6 As System.Data.DataColumn
		Private dcSys_NumArc As System.Data.DataColumn
		Private dcSys_Identity As System.Data.DataColumn
		Private dcSys_NumDic As System.Data.DataColumn
		''' <summary>
		''' Used by the DataSet's InitClass: builds the columns, then sets base-class settings that
		''' both constructors must keep identical.
		''' </summary>
		Friend Sub New()
			MyBase.New("740_094")
            Me.InitClass()

            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"

            Me.Schema = "" 'non usato 
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
		End Sub
		''' <summary>
		''' Used when rebuilding from a schema: only the name is taken from the given table and
		''' InitClass is not called, so the columns arrive later through Merge and the fields stay
		''' Nothing until InitVars runs.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"

            Me.Schema = "" 'non usato 
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "daltadex"
        End Sub

		''' <summary>
		''' Looks up every column by name; a column absent from the table leaves its field Nothing,
		''' and any row property that uses that column then fails.
		''' </summary>
		Friend Sub InitVars()
			Me.dcFLAG = MyBase.Columns("FLAG")
			Me.dcDatVar = MyBase.Columns("DatVar")
			Me.dcOraVar = MyBase.Columns("OraVar")
			Me.dcFlagEdit = MyBase.Columns("FlagEdit")
			Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
			Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
			Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
			Me.dcCalc_M = MyBase.Columns("Calc_M")
			Me.dcM5c1Cod = MyBase.Columns("M5c1Cod")
			Me.dcM5c2 = MyBase.Columns("M5c2")
			Me.dcM5c3 = MyBase.Columns("M5c3")
			Me.dcM5c4 = MyBase.Columns("M5c4")
			Me.dcM5c5 = MyBase.Columns("M5c5")
			Me.dcM5c6 = MyBase.Columns("M5c6")
			Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
			Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
			Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
		End Sub
		''' <summary>
		''' Declares the columns in a fixed order; MaxLength caps string lengths, so the DataTable
		''' rejects a longer value written to a row.
		''' </summary>
		Private Sub InitClass()
			Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcFLAG.MaxLength = 1
			MyBase.Columns.Add(Me.dcFLAG)
			Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcDatVar.MaxLength = 6
			MyBase.Columns.Add(Me.dcDatVar)
			Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcOraVar.MaxLength = 4
			MyBase.Columns.Add(Me.dcOraVar)
			Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcFlagEdit.MaxLength = 1
			MyBase.Columns.Add(Me.dcFlagEdit)
			Me.dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChiavePadreDic.MaxLength = 4
            ' The PK extended property is metadata that the table itself does not enforce;
            ' uniqueness comes from the constraint added at the end of this method.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
			Me.dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
			Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
			Me.dcCalc_M = New System.Data.DataColumn("Calc_M", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcCalc_M)
			Me.dcM5c1Cod = New System.Data.DataColumn("M5c1Cod", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcM5c1Cod)
			Me.dcM5c2 = New System.Data.DataColumn("M5c2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcM5c2)
			Me.dcM5c3 = New System.Data.DataColumn("M5c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcM5c3)
			Me.dcM5c4 = New System.Data.DataColumn("M5c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcM5c4)
			Me.dcM5c5 = New System.Data.DataColumn("M5c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.dcM5c5)
			Me.dcM5c6 = New System.Data.DataColumn("M5c6", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcM5c6.MaxLength = 1
			MyBase.Columns.Add(Me.dcM5c6)
			Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
			Me.dcSys_NumArc.MaxLength = 3
			MyBase.Columns.Add(Me.dcSys_NumArc)
			' Auto-increment with seed 1 and step 1 gives new rows 1, 2, 3 and so on in creation
			' order, keeping this key column distinct even when the other key values repeat.
			Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			Me.dcSys_Identity.AllowDBNull = False
			Me.dcSys_Identity.AutoIncrement = True
			Me.dcSys_Identity.AutoIncrementSeed = 1
			Me.dcSys_Identity.AutoIncrementStep = 1
			MyBase.Columns.Add(Me.dcSys_Identity)
			Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			Me.dcSys_NumDic.AllowDBNull = False
			MyBase.Columns.Add(Me.dcSys_NumDic)
			' The True flag makes this five-column unique constraint the primary key, which
			' FindByKey relies on; two rows with the same five values cannot both be in the table.
			Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc740_094", New System.Data.DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
		End Sub

		Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
			Get
				Return Me.dcFLAG
			End Get
		End Property
		Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
			Get
				Return Me.dcDatVar
			End Get
		End Property
		Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
			Get
				Return Me.dcOraVar
			End Get
		End Property
		Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
			Get
				Return Me.dcFlagEdit
			End Get
		End Property
		Public ReadOnly Property ChiavePadreDicColumn() As System.Data.DataColumn
			Get
				Return Me.dcChiavePadreDic
			End Get
		End Property
		Public ReadOnly Property ChiavePadreCustomColumn() As System.Data.DataColumn
			Get
				Return Me.dcChiavePadreCustom
			End Get
		End Property
		Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
			Get
				Return Me.dcChiaveCustom
			End Get
		End Property
		Public ReadOnly Property Calc_MColumn() As System.Data.DataColumn
			Get
				Return Me.dcCalc_M
			End Get
		End Property
		Public ReadOnly Property M5c1CodColumn() As System.Data.DataColumn
			Get
				Return Me.dcM5c1Cod
			End Get
		End Property
		Public ReadOnly Property M5c2Column() As System.Data.DataColumn
			Get
				Return Me.dcM5c2
			End Get
		End Property
		Public ReadOnly Property M5c3Column() As System.Data.DataColumn
			Get
				Return Me.dcM5c3
			End Get
		End Property
		Public ReadOnly Property M5c4Column() As System.Data.DataColumn
			Get
				Return Me.dcM5c4
			End Get
		End Property
		Public ReadOnly Property M5c5Column() As System.Data.DataColumn
			Get
				Return Me.dcM5c5
			End Get
		End Property
		Public ReadOnly Property M5c6Column() As System.Data.DataColumn
			Get
				Return Me.dcM5c6
			End Get
		End Property
		Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
			Get
				Return Me.dcSys_NumArc
			End Get
		End Property
		Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
			Get
				Return Me.dcSys_Identity
			End Get
		End Property
		Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
			Get
				Return Me.dcSys_NumDic
			End Get
		End Property
		''' <summary>
		''' Same as Rows.Count, which also counts deleted rows still held by the collection until
		''' changes are accepted.
		''' </summary>
		Public ReadOnly Property Count() As Integer
			Get
				Return Me.Rows.Count
			End Get
		End Property

		''' <summary>
		''' Indexes Rows by position from zero; an index outside 0 to Count - 1 throws from the row
		''' collection.
		''' </summary>
		Public Default ReadOnly Property Item(ByVal index As Integer) As _740_094Row
			Get
				Return CType(Me.Rows(index), _740_094Row)
			End Get
		End Property

		''' <summary>
		''' As in the DataSet, the base clone copies only structure, and InitVars rebinds the column
		''' fields to the cloned table's own columns.
		''' </summary>
		Public Overrides Function Clone() As DataTable
            Dim cln As _740_094DataTable = CType(MyBase.Clone, _740_094DataTable)
            cln.InitVars()
            Return cln
        End Function

		''' <summary>
		''' The row comes back detached, with its Sys_Identity value already assigned; it joins the
		''' table only through Add_740_094Row, where the key constraint and the null checks are
		''' applied.
		''' </summary>
		Public Function New_740_094Row() As _740_094Row
			Return CType(Me.NewRow, _740_094Row)
		End Function

		Public Sub Remove_740_094Row(ByVal row As _740_094Row)
			Me.Rows.Remove(row)
		End Sub

		Public Sub Add_740_094Row(ByVal row As _740_094Row)
			Me.Rows.Add(row)
		End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' This and GetRowType make NewRow and row loading create _740_094Row instances, which the
        ''' casts in Item, New_740_094Row and FindByKey depend on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
			Return New _740_094Row(builder)
		End Function

		Protected Overrides Function GetRowType() As System.Type
			Return GetType(_740_094Row)
		End Function

        ''' <summary>
        ''' Rows.Find matches the values by position against the primary key, so they must come in
        ''' the constraint's order, ChiavePadreDic first and Sys_Identity last; it returns Nothing
        ''' when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As System.Int32) As _740_094Row 
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _740_094Row)
        End Function

    End Class
	''' <summary>
	''' Each property passes its column and the column name to base-class read and write helpers, so
	''' conversion and any null handling happen there rather than here.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> Public Class _740_094Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
		''' <summary>
		''' Cached from Table at construction so each accessor reaches its column without casting
		''' the table again.
		''' </summary>
		Private dt740_094 As _740_094DataTable
		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
            Me.dt740_094 = CType(Me.Table, _740_094DataTable)
        End Sub
		Public Property FLAG() As System.String
			Get
				Return GetFieldString(Me(Me.dt740_094.FLAGColumn), Me.dt740_094.FLAGColumn.ColumnName)
			End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(Me.dt740_094.FLAGColumn), Value, Me.dt740_094.FLAGColumn.ColumnName)
            End Set
		End Property
		Public Property DatVar() As System.String
			Get
				Return GetFieldString(Me(Me.dt740_094.DatVarColumn), Me.dt740_094.DatVarColumn.ColumnName)
			End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(Me.dt740_094.DatVarColumn), Value, Me.dt740_094.DatVarColumn.ColumnName)
            End Set
		End Property
		Public Property OraVar() As System.String
			Get
				Return GetFieldString(Me(Me.dt740_094.OraVarColumn), Me.dt740_094.OraVarColumn.ColumnName)
			End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(Me.dt740_094.OraVarColumn), Value, Me.dt740_094.OraVarColumn.ColumnName)
            End Set
		End Property
		Public Property FlagEdit() As System.String
			Get
				Return GetFieldString(Me(Me.dt740_094.FlagEditColumn), Me.dt740_094.FlagEditColumn.ColumnName)
			End Get
            Set(ByVal Value As System.String)
                Me.SetField(Me(Me.dt740_094.FlagEditColumn), Value, Me.dt740_094.FlagEditColumn.ColumnName)
            End Set
		End Property
		Public Property ChiavePadreDic() As System.String
			Get
				Return GetFieldString(Me(Me.dt740_094.ChiavePadreDicColumn), Me.dt740_094.ChiavePadreDicColumn.ColumnName)
			End Get
			Set(ByVal Value As System.String)
				Me.SetField(Me(Me.dt740_094.ChiavePadreDicColumn), Value, Me.dt740_094.ChiavePadreDicColumn.ColumnName)
			End Set
		End Property
		Public Property ChiavePadreCustom() As System.String
			Get
				Return GetFieldString(Me(Me.dt740_094.ChiavePadreCustomColumn), Me.dt740_094.ChiavePadreCustomColumn.ColumnName)
			End Get
			Set(ByVal Value As System.String)
				Me.SetField(Me(Me.dt740_094.ChiavePadreCustomColumn), Value, Me.dt740_094.ChiavePadreCustomColumn.ColumnName)
			End Set
		End Property
		Public Property ChiaveCustom() As System.String
			Get
				Return GetFieldString(Me(Me.dt740_094.ChiaveCustomColumn), Me.dt740_094.ChiaveCustomColumn.ColumnName)
			End Get
			Set(ByVal Value As System.String)
				Me.SetField(Me(Me.dt740_094.ChiaveCustomColumn), Value, Me.dt740_094.ChiaveCustomColumn.ColumnName)
			End Set
		End Property
		Public Property Calc_M() As System.Int16
			Get
				Return GetFieldShort(Me(Me.dt740_094.Calc_MColumn), Me.dt740_094.Calc_MColumn.ColumnName)
			End Get
            Set(ByVal Value As System.Int16)

                ' A value is accepted when its decimal text occurs within the string "0|1": 1
                ' gives "1", which is found, and the field is written; 2 gives "2", which is not
                ' found, so a message box is shown and the field keeps its old value.
                If Not ("0|1".Contains(Value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_M della tabella 740_094", Value.ToString))
                    Exit Property
                End If

                Me.SetField(Me(Me.dt740_094.Calc_MColumn), Value, Me.dt740_094.Calc_MColumn.ColumnName)
            End Set
		End Property
		Public Property M5c1Cod() As System.Int16
			Get
				Return GetFieldShort(Me(Me.dt740_094.M5c1CodColumn), Me.dt740_094.M5c1CodColumn.ColumnName)
			End Get
            Set(ByVal Value As System.Int16)

                ' Same check against the codes listed here: 7 gives "7" and is stored, while 16
                ' gives "16", which does not occur in the string, so only the message box appears
                ' and nothing is written.
                If Not ("0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15".Contains(Value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna M5c1Cod della tabella 740_094", Value.ToString))
                    Exit Property
                End If

                Me.SetField(Me(Me.dt740_094.M5c1CodColumn), Value, Me.dt740_094.M5c1CodColumn.ColumnName)
            End Set
		End Property
		Public Property M5c2() As System.Int16
			Get
				Return GetFieldShort(Me(Me.dt740_094.M5c2Column), Me.dt740_094.M5c2Column.ColumnName)
			End Get
			Set(ByVal Value As System.Int16)
				Me.SetField(Me(Me.dt740_094.M5c2Column), Value, Me.dt740_094.M5c2Column.ColumnName)
			End Set
		End Property
		Public Property M5c3() As System.Int64
			Get
				Return GetFieldlong(Me(Me.dt740_094.M5c3Column), Me.dt740_094.M5c3Column.ColumnName)
			End Get
			Set(ByVal Value As System.Int64)
				Me.SetField(Me(Me.dt740_094.M5c3Column), Value, Me.dt740_094.M5c3Column.ColumnName)
			End Set
		End Property

        ''' <summary>
        ''' Read-only overload that forwards bolNegative to the base helper; it has no setter, so
        ''' writes go through the M5c3 property without arguments.
        ''' </summary>
        Public ReadOnly Property M5c3(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(Me.dt740_094.M5c3Column), Me.dt740_094.M5c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M5c4() As System.Int64
			Get
				Return GetFieldlong(Me(Me.dt740_094.M5c4Column), Me.dt740_094.M5c4Column.ColumnName)
			End Get
			Set(ByVal Value As System.Int64)
				Me.SetField(Me(Me.dt740_094.M5c4Column), Value, Me.dt740_094.M5c4Column.ColumnName)
			End Set
		End Property

        ''' <summary>
        ''' Same forwarding overload for M5c4, also read-only.
        ''' </summary>
        Public ReadOnly Property M5c4(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(Me.dt740_094.M5c4Column), Me.dt740_094.M5c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property M5c5() As System.Int64
			Get
				Return GetFieldlong(Me(Me.dt740_094.M5c5Column), Me.dt740_094.M5c5Column.ColumnName)
			End Get
			Set(ByVal Value As System.Int64)
				Me.SetField(Me(Me.dt740_094.M5c5Column), Value, Me.dt740_094.M5c5Column.ColumnName)
			End Set
		End Property

        ''' <summary>
        ''' Same forwarding overload for M5c5, also read-only.
        ''' </summary>
        Public ReadOnly Property M5c5(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(Me.dt740_094.M5c5Column), Me.dt740_094.M5c5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property M5c6() As System.String
			Get
				Return GetFieldString(Me(Me.dt740_094.M5c6Column), Me.dt740_094.M5c6Column.ColumnName)
			End Get
			Set(ByVal Value As System.String)
				Me.SetField(Me(Me.dt740_094.M5c6Column), Value, Me.dt740_094.M5c6Column.ColumnName)
			End Set
		End Property
		Public Property Sys_NumArc() As System.String
			Get
				Return GetFieldString(Me(Me.dt740_094.Sys_NumArcColumn), Me.dt740_094.Sys_NumArcColumn.ColumnName)
			End Get
			Set(ByVal Value As System.String)
				Me.SetField(Me(Me.dt740_094.Sys_NumArcColumn), Value, Me.dt740_094.Sys_NumArcColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' Normally filled by auto-increment; a hand-set value that repeats all five key values of
		''' another row is rejected by the primary key constraint.
		''' </summary>
		Public Property Sys_Identity() As System.Int32
			Get
				Return GetFieldInt(Me(Me.dt740_094.Sys_IdentityColumn), Me.dt740_094.Sys_IdentityColumn.ColumnName)
			End Get
			Set(ByVal Value As System.Int32)
				Me.SetField(Me(Me.dt740_094.Sys_IdentityColumn), Value, Me.dt740_094.Sys_IdentityColumn.ColumnName)
			End Set
		End Property
		''' <summary>
		''' The column does not allow nulls, so the table refuses the row if this is still unset
		''' when the row is added.
		''' </summary>
		Public Property Sys_NumDic() As System.Int32
			Get
				Return GetFieldInt(Me(Me.dt740_094.Sys_NumDicColumn), Me.dt740_094.Sys_NumDicColumn.ColumnName)
			End Get
			Set(ByVal Value As System.Int32)
				Me.SetField(Me(Me.dt740_094.Sys_NumDicColumn), Value, Me.dt740_094.Sys_NumDicColumn.ColumnName)
			End Set
		End Property
	End Class
	
End Class
